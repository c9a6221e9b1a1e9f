' Runs the form for manually driving and watching digital outputs and inputs through the `Seriale`
' object, keyed by numeric codes. A click on an output button sets or clears one bit of a cached
' output word and sends the new word to code 10479 (main outputs) or 10480 (expansion outputs). It
' then marks the button yellow, disables every output button and pumps events for 0.7 s. Values
' reported back arrive as text in `Slabel0` (code) and `Slabel1` (value), and one handler turns
' them into lamp colours and state changes. Output colours are only refreshed while `TestState` is
' True and `WaitRefresh` is False. The refresh for code 10477 or 10478 re-enables the buttons, so
' the buttons stay locked from the click until the next such report. Closing the form leaves test
' mode if needed and then calls `Offdat` for each watched code.
Partial Public Class frmInOut
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Toggles one output bit and writes the whole word. The bit comes from the button name, and
    ''' the new state is the opposite of what the button colour shows. Clicks are dropped while
    ''' `NoWrite` is True, which is the case while `LabelA_TextChanged` is applying an incoming
    ''' value.
    ''' </summary>
    Private Sub Out_Click(sender As Object, e As EventArgs)
        If NoWrite = True Then Exit Sub

        Dim Sta As Boolean
        ' `Sta` is True when the button is in its off colour (`SystemColors.Control`), so that
        ' click turns the bit on. Any other colour, such as lime or the yellow pending mark, means
        ' the click turns it off.
        If CType(sender.backcolor, Color) = System.Drawing.SystemColors.Control Then
            Sta = True
        Else
            Sta = False
        End If

        Dim Variabile As Long
        Dim Bit As Byte
        Dim NuovoBout As Long

        ' Expansion buttons carry their bit number directly after the six-character prefix:
        ' "OutExp19" gives `Bit` 19 and mask 2^19, the same bit the 10478 refresh reads for
        ' OutExp19.
        If sender.name.contains("Exp") Then
            Variabile = 10480
            Bit = Val(sender.name.substring(6))
            If Sta = True Then
                NuovoBout = BOutExp Or (2 ^ Bit)
            Else
                NuovoBout = BOutExp And Not (2 ^ Bit)
            End If
        Else
            ' Main buttons are numbered from 1, so one is subtracted. "Out5" gives `Bit` 4 and
            ' mask 16, the mask the 10477 refresh uses for Out5. For example, with `BOutSl` = 5,
            ' clicking an off Out2 sends 5 Or 2 = 7, and clicking a lit Out1 sends 5 And Not 1 =
            ' 4.
            Variabile = 10479
            Bit = Val(sender.name.substring(3)) - 1
            If Sta = True Then
                NuovoBout = BOutSl Or (2 ^ Bit)
            Else
                NuovoBout = BOutSl And Not (2 ^ Bit)
            End If
        End If

        ' The full word is sent, not just one bit, so `BOutSl` and `BOutExp` must hold the last
        ' word reported by codes 10479 and 10480. Otherwise other outputs would be overwritten.
        Seriale.Newdat(Variabile, NuovoBout)

        ' Yellow marks the button as pending until a refresh from code 10477 or 10478 repaints it.
        sender.backcolor = Color.Yellow

        Me.Cursor = Cursors.WaitCursor

        ' All output buttons in both group boxes are disabled so no second toggle can be built on
        ' a stale cached word. Only the 10477 and 10478 branches below enable them again.
        For Each ctrl As Control In GroupBoxOUT.Controls
            If TypeOf ctrl Is Button Then
                ctrl.Enabled = False
            End If
        Next

        For Each ctrl As Control In GroupBoxExp.Controls
            If TypeOf ctrl Is Button Then
                ctrl.Enabled = False
            End If
        Next
        ' While `WaitRefresh` is True, output reports that arrive during the pause are ignored, so
        ' the yellow mark and disabled buttons remain. The first report after the 0.7 s pause
        ' repaints the buttons and unlocks them.
        WaitRefresh = True

        Wait(0.7)
        WaitRefresh = False

    End Sub


    ''' <summary>
    ''' Runs when either the code label or the value label changes, and each time it reads both
    ''' labels. If only one label has changed, the current pair is processed again. `NoWrite` is
    ''' held True for the whole update so that clicks handled during it send nothing.
    ''' </summary>
    Private Sub LabelA_TextChanged(sender As Object, e As EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged

        If sender.Enabled = False Then Exit Sub

        NoWrite = True

        ' `Val` reads the leading number of each label. Empty or non-numeric text gives 0, which
        ' matches no case, so nothing changes.
        Dim A, B As Long
        A = Val(Slabel0.Text)
        B = Val(Slabel1.Text)

        ' Input lamps (codes 10471 to 10474) light lime when their bit is clear and show the
        ' neutral colour when it is set. Output buttons (10477, 10478) do the opposite.
        Select Case A
            ' Eleven lamps follow bit masks 1, 2 and then 8 through 2048. Mask 4 is not read, so
            ' LabelLedX2 follows bit value 8.
            Case 10471
                If B And 1 Then
                    LabelLedX0.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX0.BackColor = Color.Lime
                End If
                If B And 2 Then
                    LabelLedX1.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX1.BackColor = Color.Lime
                End If
                If B And 8 Then
                    LabelLedX2.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX2.BackColor = Color.Lime
                End If
                If B And 16 Then
                    LabelLedX3.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX3.BackColor = Color.Lime
                End If
                If B And 32 Then
                    LabelLedX4.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX4.BackColor = Color.Lime
                End If
                If B And 64 Then
                    LabelLedX5.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX5.BackColor = Color.Lime
                End If
                If B And 128 Then
                    LabelLedX6.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX6.BackColor = Color.Lime
                End If
                If B And 256 Then
                    LabelLedX7.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX7.BackColor = Color.Lime
                End If
                If B And 512 Then
                    LabelLedX8.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX8.BackColor = Color.Lime
                End If
                If B And 1024 Then
                    LabelLedX9.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX9.BackColor = Color.Lime
                End If
                If B And 2048 Then
                    LabelLedX10.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX10.BackColor = Color.Lime
                End If
            ' Only mask 64 of this code is shown, on LabelLedX11.
            Case 10472
                If B And 64 Then
                    LabelLedX11.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedX11.BackColor = Color.Lime
                End If

            ' Nine lamps use masks 1, 2, 8 and 32 through 1024. Masks 4 and 16 are not read.
            Case 10473
                If B And 1 Then
                    LabelLedXS1.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS1.BackColor = Color.Lime
                End If
                If B And 2 Then
                    LabelLedXS2.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS2.BackColor = Color.Lime
                End If
                If B And 8 Then
                    LabelLedXS3.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS3.BackColor = Color.Lime
                End If
                If B And 32 Then
                    LabelLedXS4.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS4.BackColor = Color.Lime
                End If
                If B And 64 Then
                    LabelLedXS5.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS5.BackColor = Color.Lime
                End If
                If B And 128 Then
                    LabelLedXS6.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS6.BackColor = Color.Lime
                End If
                If B And 256 Then
                    LabelLedXS7.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS7.BackColor = Color.Lime
                End If
                If B And 512 Then
                    LabelLedXS8.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS8.BackColor = Color.Lime
                End If
                If B And 1024 Then
                    LabelLedXS9.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS9.BackColor = Color.Lime
                End If

            ' Four lamps use masks 1, 8, 32 and 64.
            Case 10474
                If B And 1 Then
                    LabelLedXS10.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS10.BackColor = Color.Lime
                End If
                If B And 8 Then
                    LabelLedXS11.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS11.BackColor = Color.Lime
                End If
                If B And 32 Then
                    LabelLedXS12.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS12.BackColor = Color.Lime
                End If
                If B And 64 Then
                    LabelLedXS13.BackColor = System.Drawing.SystemColors.Control
                Else
                    LabelLedXS13.BackColor = Color.Lime
                End If

            ' Codes 10475 and 10476 are shown as plain numbers, not bits.
            Case 10475
                LabelTS.Text = B

            Case 10476
                LabelTE.Text = B

            ' Refresh of the main output word. It is skipped outside test mode and during a
            ' click's pause, which leaves the buttons locked until a later report of this code.
            Case 10477
                If TestState = False Then Exit Select
                If WaitRefresh = True Then Exit Select
                ' Bit n lights button Out(n+1), for n from 0 to 30. For example, B = 6 (binary
                ' 110) lights Out2 and Out3 and clears all the rest.
                If B And 1 Then
                    Out1.BackColor = System.Drawing.Color.Lime
                Else
                    Out1.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 2 Then
                    Out2.BackColor = System.Drawing.Color.Lime
                Else
                    Out2.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 4 Then
                    Out3.BackColor = System.Drawing.Color.Lime
                Else
                    Out3.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 8 Then
                    Out4.BackColor = System.Drawing.Color.Lime
                Else
                    Out4.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 16 Then
                    Out5.BackColor = System.Drawing.Color.Lime
                Else
                    Out5.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 32 Then
                    Out6.BackColor = System.Drawing.Color.Lime
                Else
                    Out6.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 64 Then
                    Out7.BackColor = System.Drawing.Color.Lime
                Else
                    Out7.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 128 Then
                    Out8.BackColor = System.Drawing.Color.Lime
                Else
                    Out8.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 256 Then
                    Out9.BackColor = System.Drawing.Color.Lime
                Else
                    Out9.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 512 Then
                    Out10.BackColor = System.Drawing.Color.Lime
                Else
                    Out10.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 1024 Then
                    Out11.BackColor = System.Drawing.Color.Lime
                Else
                    Out11.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 2048 Then
                    Out12.BackColor = System.Drawing.Color.Lime
                Else
                    Out12.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 4096 Then
                    Out13.BackColor = System.Drawing.Color.Lime
                Else
                    Out13.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 8192 Then
                    Out14.BackColor = System.Drawing.Color.Lime
                Else
                    Out14.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 16384 Then
                    Out15.BackColor = System.Drawing.Color.Lime
                Else
                    Out15.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 32768 Then
                    Out16.BackColor = System.Drawing.Color.Lime
                Else
                    Out16.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 65536 Then
                    Out17.BackColor = System.Drawing.Color.Lime
                Else
                    Out17.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 131072 Then
                    Out18.BackColor = System.Drawing.Color.Lime
                Else
                    Out18.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And 262144 Then
                    Out19.BackColor = System.Drawing.Color.Lime
                Else
                    Out19.BackColor = System.Drawing.SystemColors.Control
                End If
                ' From here on the masks are written as powers of two, so 2^19 = 524288 continues
                ' straight on from 262144 above.
                If B And (2 ^ 19) Then
                    Out20.BackColor = System.Drawing.Color.Lime
                Else
                    Out20.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And (2 ^ 20) Then
                    Out21.BackColor = System.Drawing.Color.Lime
                Else
                    Out21.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And (2 ^ 21) Then
                    Out22.BackColor = System.Drawing.Color.Lime
                Else
                    Out22.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And (2 ^ 22) Then
                    Out23.BackColor = System.Drawing.Color.Lime
                Else
                    Out23.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And (2 ^ 23) Then
                    Out24.BackColor = System.Drawing.Color.Lime
                Else
                    Out24.BackColor = System.Drawing.SystemColors.Control

                End If
                If B And (2 ^ 24) Then
                    Out25.BackColor = System.Drawing.Color.Lime
                Else
                    Out25.BackColor = System.Drawing.SystemColors.Control

                End If
                If B And (2 ^ 25) Then
                    Out26.BackColor = System.Drawing.Color.Lime
                Else
                    Out26.BackColor = System.Drawing.SystemColors.Control

                End If

                If B And (2 ^ 26) Then
                    Out27.BackColor = System.Drawing.Color.Lime
                Else
                    Out27.BackColor = System.Drawing.SystemColors.Control

                End If
                If B And (2 ^ 27) Then
                    Out28.BackColor = System.Drawing.Color.Lime
                Else
                    Out28.BackColor = System.Drawing.SystemColors.Control

                End If
                If B And (2 ^ 28) Then
                    Out29.BackColor = System.Drawing.Color.Lime
                Else
                    Out29.BackColor = System.Drawing.SystemColors.Control

                End If
                If B And (2 ^ 29) Then
                    Out30.BackColor = System.Drawing.Color.Lime
                Else
                    Out30.BackColor = System.Drawing.SystemColors.Control

                End If
                If B And (2 ^ 30) Then
                    Out31.BackColor = System.Drawing.Color.Lime
                Else
                    Out31.BackColor = System.Drawing.SystemColors.Control
                End If

                ' This unlock is the counterpart of the lock in `Out_Click`. It also restores the
                ' cursor set to wait there.
                For Each ctrl As Control In GroupBoxOUT.Controls
                    If TypeOf ctrl Is Button Then
                        ctrl.Enabled = True
                    End If
                Next

                For Each ctrl As Control In GroupBoxExp.Controls
                    If TypeOf ctrl Is Button Then
                        ctrl.Enabled = True
                    End If
                Next
                Me.Cursor = Cursors.Default

            ' Only bits 19 to 22, 24 and 25 of the expansion word have buttons, and each button
            ' name carries its bit number.
            Case 10478
                If TestState = False Then Exit Select
                If WaitRefresh = True Then Exit Select

                If B And (2 ^ 19) Then
                    OutExp19.BackColor = System.Drawing.Color.Lime
                Else
                    OutExp19.BackColor = System.Drawing.SystemColors.Control
                End If

                If B And (2 ^ 20) Then
                    OutExp20.BackColor = System.Drawing.Color.Lime
                Else
                    OutExp20.BackColor = System.Drawing.SystemColors.Control
                End If
                If B And (2 ^ 21) Then
                    OutExp21.BackColor = System.Drawing.Color.Lime
                Else
                    OutExp21.BackColor = System.Drawing.SystemColors.Control
                End If

                If B And (2 ^ 22) Then
                    OutExp22.BackColor = System.Drawing.Color.Lime
                Else
                    OutExp22.BackColor = System.Drawing.SystemColors.Control
                End If

                If B And (2 ^ 24) Then
                    OutExp24.BackColor = System.Drawing.Color.Lime
                Else
                    OutExp24.BackColor = System.Drawing.SystemColors.Control
                End If

                If B And (2 ^ 25) Then
                    OutExp25.BackColor = System.Drawing.Color.Lime
                Else
                    OutExp25.BackColor = System.Drawing.SystemColors.Control
                End If

                For Each ctrl As Control In GroupBoxOUT.Controls
                    If TypeOf ctrl Is Button Then
                        ctrl.Enabled = True
                    End If

                Next

                For Each ctrl As Control In GroupBoxExp.Controls
                    If TypeOf ctrl Is Button Then
                        ctrl.Enabled = True
                    End If
                Next
                Me.Cursor = Cursors.Default

            ' Any report of code 10482 is answered by writing 1 to code 10481.
            Case 10482
                Seriale.Newdat(10481, 1)

            ' Bit 0 of this code switches the form in and out of test mode. The `TestState` checks
            ' make repeated reports of the same state do nothing.
            Case 10483

                If B And 1 Then
                    If TestState = True Then Exit Select

                    Label1.Text = "IN TEST"
                    Button1.Text = "STOP TEST"
                    ' `EnableOuts(True)` is called before `TestState` becomes True, so output
                    ' refreshes are only accepted after the buttons have been set up.
                    EnableOuts(True)
                    TestState = True
                    Button1.Enabled = True

                    Me.Cursor = Cursors.Default

                Else

                    If TestState = True Then

                        Label1.Text = ""
                        Button1.Text = "START TEST"
                        EnableOuts(False)
                        TestState = False
                        Button1.Enabled = True

                        Me.Cursor = Cursors.Default

                        ' Leaving test mode clears both cached output words, so the next click
                        ' starts from zero until codes 10479 and 10480 report again.
                        BOutExp = 0
                        BOutSl = 0

                    End If


                End If

            ' Records the current main output word that `Out_Click` builds on. The first report
            ' after `StartS` is set only clears the flag. Each later report writes 60 to code
            ' 10482.
            Case 10479
                BOutSl = B
                If StartS = True Then
                    StartS = False
                Else
                    Seriale.Newdat(10482, CByte(60))
                End If


            ' Same handling as code 10479, for the expansion word and the `StartE` flag.
            Case 10480
                BOutExp = B

                If StartE = True Then
                    StartE = False
                Else
                    Seriale.Newdat(10482, CByte(60))
                End If


        End Select

        ' Reset here, after every case, so clicks are accepted again. Any `Exit Select` above
        ' still ends up here.
        NoWrite = False

    End Sub

    ''' <summary>
    ''' Forces the first tab back whenever another tab is chosen, so only tab 0 can stay selected.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Busy-waits while pumping the message queue, so label updates and their handler keep running
    ''' during the pause. `sw` is declared `Object`, so `ElapsedMilliseconds` is resolved
    ''' late-bound. For example, `Wait(0.7)` loops until more than 700 ms have passed.
    ''' </summary>
    Private Sub Wait(ByVal time As Double)
        Dim sw As Object = Stopwatch.StartNew()

        Do
            Application.DoEvents()
        Loop Until sw.ElapsedMilliseconds > (time * 1000)
    End Sub

    ''' <summary>
    ''' If the form is still in test mode, the `Button1` click handler is run with no sender or
    ''' arguments. Events are then pumped for one second before the close continues, so reports
    ''' arriving in that second are still handled.
    ''' </summary>
    Private Sub frmInOut_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If TestState = True Then
            Button1_Click(Nothing, Nothing)
            Wait(1)
        End If
    End Sub

    ''' <summary>
    ''' Calls `Offdat` for the eleven codes this form reacts to in ranges 10471 to 10480, plus
    ''' 10483. It runs after `FormClosing`, so the one-second wait there comes first.
    ''' </summary>
    Private Sub frmInOut_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(10483)
        Seriale.Offdat(10471)
        Seriale.Offdat(10472)
        Seriale.Offdat(10473)
        Seriale.Offdat(10474)
        Seriale.Offdat(10475)
        Seriale.Offdat(10476)
        Seriale.Offdat(10477)
        Seriale.Offdat(10478)
        Seriale.Offdat(10479)
        Seriale.Offdat(10480)

    End Sub
End Class
