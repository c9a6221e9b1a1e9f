' Decodes one configuration value per change of the Slabel0/Slabel1 label pair and updates the
' form controls, the module fields and the DatoX byte image to match. Slabel0 carries a numeric
' code from 10191 to 10224 that picks which setting is meant, and Slabel1 carries its value. The
' value is taken from the labels when VarOpenFile is 0 and from Testo otherwise. Each handled code
' adds one to Contatore. While connected, that counter drives ProgressBar1, and at 31 it reveals
' the group boxes and enables ToolStrip1.
Option Strict Off
Option Explicit On

Partial Public Class frmGSM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both labels share this handler, so it runs on whichever of the two changes. When the code
    ''' label changes before the value label, the value it reads is whatever Slabel1 held at that
    ''' moment.
    ''' </summary>
    Private Sub LabelA_TextChanged(sender As Object, e As EventArgs) _
       Handles Slabel0.TextChanged, Slabel1.TextChanged

        ' Every runtime error inside the handler, including one raised by Asc, CInt or a control
        ' property, jumps to ErrHandler. The rest of the case is then skipped, so Contatore is not
        ' incremented for that code.
        On Error GoTo ErrHandler

        ' The call is late-bound on an Object sender, which Option Strict Off allows. A disabled
        ' sender returns before Nowrite is touched, so no field, control or counter changes.
        If sender.Enabled = False Then Exit Sub
        ' Nowrite stays True while this handler sets controls. It is cleared again both after the
        ' Select and in ErrHandler.
        Nowrite = True

        Dim T As Long
        Dim num As Object
        Dim M As Integer
        Dim Iz As Long

        ' Val reads the leading number of the text and yields 0 for non-numeric text. "10205abc"
        ' gives 10205, and an empty label gives 0, which matches no case.
        T = Val(Slabel0.Text)
        ' When NUdat is 3 or less, num is the leading number of Slabel1. Otherwise num is its raw
        ' text, so string settings keep their characters.
        If NUdat <= 3 Then
            num = Val(Slabel1.Text)
        Else
            num = Slabel1.Text
        End If

        ' A code outside the listed cases changes nothing here and does not advance Contatore. The
        ' progress and completion check below still runs.
        Select Case T

            Case 10197
                ' VarOpenFile 0 takes the value from the labels. Any other value takes it from
                ' Testo, where numeric settings use the character code of Testo's first character.
                If VarOpenFile = 0 Then
                    FLAG = num
                Else
                    FLAG = Asc(Testo)
                End If
                DatoX(92) = FLAG

                ' Only bit 0 of FLAG picks the radio button and which of TextBox4_1 and TextBox4_2
                ' is editable. FLAG 5 gives 5 And 1 = 1, so RadioButton1 is checked and TextBox4_2
                ' is enabled. FLAG 4 selects RadioButton0 and TextBox4_1.
                Select Case (FLAG And 1)
                    Case Is = 1
                        RadioButton1.Checked = True
                        TextBox4_1.Enabled = False
                        TextBox4_2.Enabled = True
                    Case Else
                        RadioButton0.Checked = True
                        TextBox4_2.Enabled = False
                        TextBox4_1.Enabled = True
                End Select
                Contatore = Contatore + 1


            Case 10198
                'FLAGSIM
                If VarOpenFile = 0 And Connect = True Then
                    Iz = num
                Else
                    Iz = Asc(Testo)
                End If
                DatoX(93) = Iz
                ' DatoX(93) keeps the raw value, but the slider and form state accept only 0 or 1.
                ' Iz 2 stores 2, moves the slider to 0 and calls DisableFORM.
                If Iz > 1 Then Iz = 0
                AxiSwitchSliderX2.Position = Iz
                If Iz = 1 Then
                    EnableFORM()
                Else
                    DisableFORM()
                End If

                Contatore = Contatore + 1

            Case 10199
                If VarOpenFile = 0 Then
                    TextBox5_7.Text = num
                Else
                    TextBox5_7.Text = Testo
                End If
                ' An empty value makes the loop limit -1, so the loop runs no times and the field
                ' refresh and the counter increment still happen. The same applies to every text
                ' loop below.
                For M = 0 To Len(TextBox5_7.Text) - 1
                    ' Each character's code goes to its own slot. "AB" puts 65 in DatoX(100) and
                    ' 66 in DatoX(101).
                    DatoX(100 + M) = Asc(Mid(TextBox5_7.Text, M + 1, 1))
                Next
                Contatore = Contatore + 1

            Case 10200
                If VarOpenFile = 0 Then
                    DatoIEMAIL1 = num
                Else
                    DatoIEMAIL1 = Testo
                End If
                ' This block and the following string blocks start 16 slots apart (108, 124, 140,
                ' ...). The loop writes one slot per character of the value.
                For M = 0 To Len(DatoIEMAIL1) - 1
                    DatoX(108 + M) = Asc(Mid(DatoIEMAIL1, M + 1, 1))
                Next
                ' All three pieces of this group call the same ScriviText3 after their slots are
                ' written, whichever piece arrives.
                ScriviText3()
                Contatore = Contatore + 1


            Case 10201
                If VarOpenFile = 0 Then
                    DatoIEMAIL2 = num
                Else
                    DatoIEMAIL2 = Testo
                End If
                For M = 0 To Len(DatoIEMAIL2) - 1
                    DatoX(124 + M) = Asc(Mid(DatoIEMAIL2, M + 1, 1))
                Next
                ScriviText3()
                Contatore = Contatore + 1


            Case 10202
                If VarOpenFile = 0 Then
                    DatoIEMAIL3 = num
                Else
                    DatoIEMAIL3 = Testo
                End If
                For M = 0 To Len(DatoIEMAIL3) - 1
                    DatoX(140 + M) = Asc(Mid(DatoIEMAIL3, M + 1, 1))
                Next

                ScriviText3()

                Contatore = Contatore + 1

            Case 10203
                If VarOpenFile = 0 Then
                    DatoAPN1 = num
                Else
                    DatoAPN1 = Testo
                End If
                For M = 0 To Len(DatoAPN1) - 1
                    DatoX(156 + M) = Asc(Mid(DatoAPN1, M + 1, 1))
                Next

                ' The two pieces at 156 and 172 both finish through ScriviText7.
                ScriviText7()
                Contatore = Contatore + 1


            Case 10204
                If VarOpenFile = 0 Then
                    DatoAPN2 = num
                Else
                    DatoAPN2 = Testo
                End If
                For M = 0 To Len(DatoAPN2) - 1
                    DatoX(172 + M) = Asc(Mid(DatoAPN2, M + 1, 1))
                Next

                ScriviText7()
                Contatore = Contatore + 1


            Case 10205
                If VarOpenFile = 0 Then
                    DatoSMTP1 = num
                Else
                    DatoSMTP1 = Testo
                End If
                For M = 0 To Len(DatoSMTP1) - 1
                    DatoX(188 + M) = Asc(Mid(DatoSMTP1, M + 1, 1))
                Next

                ' The pieces at 188 and 204 both finish through ScriviText8.
                ScriviText8()
                Contatore = Contatore + 1


            Case 10206
                If VarOpenFile = 0 Then
                    DatoSMTP2 = num
                Else
                    DatoSMTP2 = Testo
                End If
                For M = 0 To Len(DatoSMTP2) - 1
                    DatoX(204 + M) = Asc(Mid(DatoSMTP2, M + 1, 1))
                Next
                ScriviText8()
                Contatore = Contatore + 1


            Case 10207
                If VarOpenFile = 0 Then
                    DatoOGG1 = num
                Else
                    DatoOGG1 = Testo
                End If
                For M = 0 To Len(DatoOGG1) - 1
                    DatoX(220 + M) = Asc(Mid(DatoOGG1, M + 1, 1))
                Next

                ' The pieces at 220 and 236 both finish through ScriviText11.
                ScriviText11()
                Contatore = Contatore + 1

            Case 10208
                If VarOpenFile = 0 Then
                    DatoOGG2 = num
                Else
                    DatoOGG2 = Testo
                End If
                For M = 0 To Len(DatoOGG2) - 1
                    DatoX(236 + M) = Asc(Mid(DatoOGG2, M + 1, 1))
                Next

                ScriviText11()
                Contatore = Contatore + 1


            Case 10209
                If VarOpenFile = 0 Then
                    TextBox2_2.Text = num
                Else
                    ' From Testo, the text box shows the decimal character code of its first
                    ' character, so that text is always numeric.
                    TextBox2_2.Text = Asc(Testo)
                End If
                ' Mid from position 1 for the full length is the whole text, so this is CInt of
                ' the box text. "15" stores 15, and text that is not a number goes to ErrHandler.
                DatoX(276) = CInt(Mid(TextBox2_2.Text, 1, Len(TextBox2_2.Text)))
                Contatore = Contatore + 1

            Case 10210
                If VarOpenFile = 0 Then
                    TextBox2_1.Text = num
                Else
                    TextBox2_1.Text = Asc(Testo)
                End If
                DatoX(277) = CInt(Mid(TextBox2_1.Text, 1, Len(TextBox2_1.Text)))
                Contatore = Contatore + 1

            Case 10211
                If VarOpenFile = 0 And Connect = True Then
                    FGio = num
                Else
                    FGio = Asc(Testo)
                End If
                ' FGio is stored in DatoX(278) before any label work. A failure in the label
                ' update therefore leaves the slot already written.
                DatoX(278) = CInt(Mid(FGio, 1, Len(FGio)))
                ' The day label depends on FModo. Case 10212 applies the same day-to-label
                ' mapping, so the label is refreshed by whichever of the two values is processed
                ' later, as long as OkDat(10212) holds or the form is disconnected.
                If OkDat(10212) Or Connect = False Then
                    Select Case FModo
                        Case 2   '   SETTIMANA

                            ' Exit Select leaves only the inner Select Case FModo, so execution
                            ' still reaches the Contatore increment.
                            If FGio > 7 Then
                                Exit Select
                            End If
                            ' This maps the day number to a Matrice entry from 25 to 31. Day 1
                            ' gives M 6 and entry 31, day 2 gives entry 25, and day 7 gives entry
                            ' 30.
                            If FGio = 1 Then M = 6 Else M = FGio - 2

                            Label2_3.Text = Matrice(ThisForm, 25 + M)
                        Case 3    ' MESE
                            ' In monthly mode the label shows the day number itself rather than a
                            ' text entry.
                            Label2_3.Text = FGio
                    End Select

                End If

                Contatore = Contatore + 1
            Case 10212
                If VarOpenFile = 0 And Connect = True Then
                    FModo = num
                Else
                    FModo = Asc(Testo)
                End If
                DatoX(279) = CInt(Mid(FModo, 1, Len(FModo)))
                ' Mode 0 disables the time boxes, the scroll bar and the day label. Mode 1 enables
                ' only the two time boxes. Modes 2 and 3 enable everything. Any other mode value
                ' changes no control, but DatoX(279) and Contatore are still updated.
                Select Case FModo
                    Case 0
                        AxiSwitchSliderX0.Position = 0
                        TextBox2_1.Enabled = False
                        TextBox2_2.Enabled = False
                        HScrollBar0.Enabled = False
                        Label2_3.Enabled = False
                        Label2_2.Text = Matrice(ThisForm, 10)

                    Case 1
                        AxiSwitchSliderX0.Position = 1
                        TextBox2_1.Enabled = True
                        TextBox2_2.Enabled = True
                        HScrollBar0.Enabled = False
                        Label2_3.Enabled = False
                        Label2_2.Text = Matrice(ThisForm, 10)

                    Case 2
                        AxiSwitchSliderX0.Position = 2
                        TextBox2_1.Enabled = True
                        TextBox2_2.Enabled = True
                        HScrollBar0.Enabled = True
                        Label2_3.Enabled = True
                        Label2_2.Text = Matrice(ThisForm, 10)
                        ' The scroll bar range follows the mode: up to 7 for weekly and up to 31
                        ' for monthly.
                        HScrollBar0.Maximum = 7
                        ' A day above 7 leaves the previous label text unchanged in weekly mode.
                        If FGio > 7 Then Exit Select
                        If FGio = 1 Then M = 6 Else M = FGio - 2

                        Label2_3.Text = Matrice(ThisForm, 25 + M)

                    Case 3
                        AxiSwitchSliderX0.Position = 3
                        TextBox2_1.Enabled = True
                        TextBox2_2.Enabled = True
                        HScrollBar0.Enabled = True
                        Label2_3.Enabled = True
                        Label2_2.Text = Matrice(ThisForm, 10)
                        HScrollBar0.Maximum = 31
                        Label2_3.Text = FGio
                End Select

                Contatore = Contatore + 1

            Case 10213
                If VarOpenFile = 0 Then
                    TextBox3_2.Text = num
                Else
                    TextBox3_2.Text = Asc(Testo)
                End If
                DatoX(280) = CInt(Mid(TextBox3_2.Text, 1, Len(TextBox3_2.Text)))
                Contatore = Contatore + 1

            Case 10214
                If VarOpenFile = 0 Then
                    TextBox3_1.Text = num
                Else
                    TextBox3_1.Text = Asc(Testo)
                End If
                DatoX(281) = CInt(Mid(TextBox3_1.Text, 1, Len(TextBox3_1.Text)))
                Contatore = Contatore + 1

            Case 10215
                If VarOpenFile = 0 And Connect = True Then
                    FGioC = num
                Else
                    FGioC = Asc(Testo)
                End If
                ' This is the same scheme as 10211, applied to the second schedule. FGioC goes to
                ' DatoX(282), its label is Label3_3, and the update waits on OkDat(10216).
                DatoX(282) = CInt(Mid(FGioC, 1, Len(FGioC)))
                If OkDat(10216) Or Connect = False Then

                    Select Case FModoC
                        Case 2   '   SETTIMANA

                            If FGioC > 7 Then
                                Exit Select
                            End If
                            If FGioC = 1 Then M = 6 Else M = FGioC - 2

                            Label3_3.Text = Matrice(ThisForm, 25 + M)
                        Case 3    ' MESE
                            Label3_3.Text = FGioC
                    End Select

                End If
                Contatore = Contatore + 1

            Case 10216
                If VarOpenFile = 0 And Connect = True Then
                    FModoC = num
                Else
                    FModoC = Asc(Testo)
                End If
                DatoX(283) = CInt(Mid(FModoC, 1, Len(FModoC)))
                ' This mirrors the 10212 mode handling on the second schedule's controls:
                ' AxiSwitchSliderX1, TextBox3_1, TextBox3_2, HScrollBar1 and Label3_3. The mode is
                ' stored in DatoX(283).
                Select Case FModoC
                    Case 0
                        AxiSwitchSliderX1.Position = 0
                        TextBox3_1.Enabled = False
                        TextBox3_2.Enabled = False
                        HScrollBar1.Enabled = False
                        Label3_3.Enabled = False
                        Label3_2.Text = Matrice(ThisForm, 10)

                    Case 1
                        AxiSwitchSliderX1.Position = 1
                        TextBox3_1.Enabled = True
                        TextBox3_2.Enabled = True
                        HScrollBar1.Enabled = False
                        Label3_3.Enabled = False
                        Label3_2.Text = Matrice(ThisForm, 10)

                    Case 2
                        AxiSwitchSliderX1.Position = 2
                        TextBox3_1.Enabled = True
                        TextBox3_2.Enabled = True
                        HScrollBar1.Enabled = True
                        Label3_3.Enabled = True
                        Label3_2.Text = Matrice(ThisForm, 10)
                        HScrollBar1.Maximum = 7
                        If FGioC > 7 Then Exit Select
                        If FGioC = 1 Then M = 6 Else M = FGioC - 2

                        Label3_3.Text = Matrice(ThisForm, 25 + M)

                    Case 3
                        AxiSwitchSliderX1.Position = 3
                        TextBox3_1.Enabled = True
                        TextBox3_2.Enabled = True
                        HScrollBar1.Enabled = True
                        Label3_3.Enabled = True
                        Label3_2.Text = Matrice(ThisForm, 10)
                        HScrollBar1.Maximum = 31
                        Label3_3.Text = FGioC
                End Select
                Contatore = Contatore + 1


            Case 10217
                If VarOpenFile = 0 Then
                    DatoNAMEDOM1 = num
                Else
                    DatoNAMEDOM1 = Testo
                End If
                ' The pieces at 316 and 332 both finish through ScriviText6.
                For M = 0 To Len(DatoNAMEDOM1) - 1
                    DatoX(316 + M) = Asc(Mid(DatoNAMEDOM1, M + 1, 1))
                Next
                ScriviText6()
                Contatore = Contatore + 1

            Case 10218
                If VarOpenFile = 0 Then
                    DatoNAMEDOM2 = num
                Else
                    DatoNAMEDOM2 = Testo
                End If
                For M = 0 To Len(DatoNAMEDOM2) - 1
                    DatoX(332 + M) = Asc(Mid(DatoNAMEDOM2, M + 1, 1))
                Next
                ScriviText6()
                Contatore = Contatore + 1


            Case 10219
                If VarOpenFile = 0 Then
                    TextBox5_6.Text = num
                Else
                    TextBox5_6.Text = Testo
                End If
                ' These three text-box values fill the blocks at 348, 364 and 380 and call no
                ' ScriviText routine. The text box itself holds the value.
                For M = 0 To Len(TextBox5_6.Text) - 1
                    DatoX(348 + M) = Asc(Mid(TextBox5_6.Text, M + 1, 1))
                Next

                Contatore = Contatore + 1

            Case 10220
                If VarOpenFile = 0 Then
                    TextBox4_1.Text = num
                Else
                    TextBox4_1.Text = Testo
                End If
                For M = 0 To Len(TextBox4_1.Text) - 1
                    DatoX(364 + M) = Asc(Mid(TextBox4_1.Text, M + 1, 1))
                Next

                Contatore = Contatore + 1

            Case 10221
                If VarOpenFile = 0 Then
                    TextBox5_2.Text = num
                Else
                    TextBox5_2.Text = Testo
                End If
                For M = 0 To Len(TextBox5_2.Text) - 1
                    DatoX(380 + M) = Asc(Mid(TextBox5_2.Text, M + 1, 1))
                Next

                Contatore = Contatore + 1

            Case 10222
                If VarOpenFile = 0 Then
                    DatoIEMAIL1A = num
                Else
                    DatoIEMAIL1A = Testo
                End If
                For M = 0 To Len(DatoIEMAIL1A) - 1
                    DatoX(396 + M) = Asc(Mid(DatoIEMAIL1A, M + 1, 1))
                Next
                ' The three pieces at 396, 412 and 428 each call ScriviText15.
                ScriviText15()
                Contatore = Contatore + 1

            Case 10223
                If VarOpenFile = 0 Then
                    DatoIEMAIL2A = num
                Else
                    DatoIEMAIL2A = Testo
                End If
                For M = 0 To Len(DatoIEMAIL2A) - 1
                    DatoX(412 + M) = Asc(Mid(DatoIEMAIL2A, M + 1, 1))
                Next
                ScriviText15()
                Contatore = Contatore + 1

            Case 10224
                If VarOpenFile = 0 Then
                    DatoIEMAIL3A = num
                Else
                    DatoIEMAIL3A = Testo
                End If
                For M = 0 To Len(DatoIEMAIL3A) - 1
                    DatoX(428 + M) = Asc(Mid(DatoIEMAIL3A, M + 1, 1))
                Next
                ScriviText15()
                Contatore = Contatore + 1

            Case 10191
                If VarOpenFile = 0 Then
                    DatoNTELSIM1 = num
                Else
                    DatoNTELSIM1 = Testo
                End If
                For M = 0 To Len(DatoNTELSIM1) - 1
                    DatoX(444 + M) = Asc(Mid(DatoNTELSIM1, M + 1, 1))
                Next
                ' The three pieces at 444, 460 and 476 each call ScriviText1. Their codes (10191
                ' to 10193) come before the 10197 case in numbering but are handled the same way.
                ScriviText1()

                Contatore = Contatore + 1


            Case 10192
                If VarOpenFile = 0 Then
                    DatoNTELSIM2 = num
                Else
                    DatoNTELSIM2 = Testo
                End If
                For M = 0 To Len(DatoNTELSIM2) - 1
                    DatoX(460 + M) = Asc(Mid(DatoNTELSIM2, M + 1, 1))
                Next
                ScriviText1()
                Contatore = Contatore + 1



            Case 10193
                If VarOpenFile = 0 Then
                    DatoNTELSIM3 = num
                Else
                    DatoNTELSIM3 = Testo
                End If
                For M = 0 To Len(DatoNTELSIM3) - 1
                    DatoX(476 + M) = Asc(Mid(DatoNTELSIM3, M + 1, 1))
                Next
                ScriviText1()
                Contatore = Contatore + 1


            Case 10194
                If VarOpenFile = 0 Then
                    DatoIEMITT1 = num
                Else
                    DatoIEMITT1 = Testo
                End If
                For M = 0 To Len(DatoIEMITT1) - 1
                    DatoX(492 + M) = Asc(Mid(DatoIEMITT1, M + 1, 1))
                Next
                ' The three pieces at 492, 508 and 524 each call ScriviText9.
                ScriviText9()
                Contatore = Contatore + 1

            Case 10195
                If VarOpenFile = 0 Then
                    DatoIEMITT2 = num
                Else
                    DatoIEMITT2 = Testo
                End If
                For M = 0 To Len(DatoIEMITT2) - 1
                    DatoX(508 + M) = Asc(Mid(DatoIEMITT2, M + 1, 1))
                Next
                ScriviText9()

                Contatore = Contatore + 1

            Case 10196

                If VarOpenFile = 0 Then
                    DatoIEMITT3 = num
                Else
                    DatoIEMITT3 = Testo
                End If


                For M = 0 To Len(DatoIEMITT3) - 1
                    DatoX(524 + M) = Asc(Mid(DatoIEMITT3, M + 1, 1))
                Next
                ScriviText9()
                Contatore = Contatore + 1

        End Select

        ' This is reached only when no error was raised, and it clears the flag set at entry.
        Nowrite = False
        If Connect = True Then
            If PrimaLettura = True Then
                ' The bar shows the share of 31 values read, and only during the first read.
                ' Contatore 10 gives 1000 / 31, about 32.26, which the implicit conversion rounds
                ' to 32.
                ProgressBar1.Value = Contatore * 100 / 31
            End If
            ' The completion step runs whenever connected, even after the first read. At 31 the
            ' bar returns to 0, all six group boxes and the toolbar become usable, and the counter
            ' restarts for the next round.
            If Contatore = 31 Then
                ProgressBar1.Value = 0
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                GroupBox3.Visible = True
                GroupBox4.Visible = True
                GroupBox5.Visible = True
                GroupBox6.Visible = True


                ToolStrip1.Enabled = True
                Contatore = 0
                PrimaLettura = False
            End If

        End If

        Exit Sub

ErrHandler:
        ' The flag is cleared on the error path too, because the normal clear at the end of the
        ' handler is skipped.
        Nowrite = False
        ' Error 5 is what Asc raises on an empty Testo, and error 6 is an overflow. Both end the
        ' handler quietly. Any other error, such as CInt on non-numeric text,
        ' shows its number in a message box.
        If Err.Number = 5 Or Err.Number = 6 Then
            Exit Sub
        Else
            ' Style 16 is the critical-stop icon. The message shows only the error number, and
            ' afterwards the handler ends without updating the progress or counter.
            MsgBox("Error " & Err.Number, 16, "ERROR")
        End If

    End Sub
End Class
