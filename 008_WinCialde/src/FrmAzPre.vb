''' <summary>
''' Shows nine values, each in a TextBox1_n and HScrollBar1_n pair, and lets the user write them
''' back. On load the form locks itself (no control box, GroupBox1 disabled, NoWrite set) and starts
''' Timer1, whose first tick calls Ondat on eighteen numbers; FormClosed calls Offdat on the same
''' eighteen. Incoming updates arrive as a number in Slabel0 and a value in Slabel1, and
''' LabelA_TextChanged routes each one to the matching text box and scroll bar, unlocking the form
''' after nine routed updates. Moving a scroll bar or pressing Enter in a text box maps the
''' control's suffix n to a pair of numbers and calls WriteControl. NoWrite is the shared flag that
''' blocks both write paths while updates are being applied.
''' </summary>
Public Class FrmAzPre

    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling first makes the tick run only once. The Ondat list holds two groups of nine.
        ' The first group (7605 to 7612 and 10409) is the numbers LabelA_TextChanged routes. The
        ' second group (7613 to 7620 and 10410) is the numbers passed as the second WriteControl
        ' argument.
        Timer1.Enabled = False
        '*******************************
        Ondat(7605)
        '*******************************
        Ondat(7606)
        '*******************************
        Ondat(7607)
        '*******************************
        Ondat(7608)
        '*******************************
        Ondat(7609)
        '*******************************
        Ondat(7610)
        '*******************************
        Ondat(7611)
        '*******************************
        Ondat(7612)
        '*******************************
        Ondat(10409)
        '*******************************
        Ondat(7613)
        '*******************************
        Ondat(7614)
        '*******************************
        Ondat(7615)
        '*******************************
        Ondat(7616)
        '*******************************
        Ondat(7617)
        '*******************************
        Ondat(7618)
        '*******************************
        Ondat(7619)
        '*******************************
        Ondat(7620)
        '*******************************
        Ondat(10410)
        '*******************************
    End Sub

    Private Sub FrmAZPRE_FormClosed(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Calls Offdat on the same eighteen numbers, in the same order, that Timer1_Tick passed to
        ' Ondat.
        Offdat(7605)
        '************************
        Offdat(7606)
        '************************
        Offdat(7607)
        '************************
        Offdat(7608)
        '************************
        Offdat(7609)
        '************************
        Offdat(7610)
        '************************
        Offdat(7611)
        '************************
        Offdat(7612)
        '************************
        Offdat(10409)
        '************************
        Offdat(7613)
        '************************
        Offdat(7614)
        '************************
        Offdat(7615)
        '************************
        Offdat(7616)
        '************************
        Offdat(7617)
        '************************
        Offdat(7618)
        '************************
        Offdat(7619)
        '************************
        Offdat(7620)
        '************************
        Offdat(10410)
        '************************
    End Sub

    ''' <summary>
    ''' True from load until the first routed update, and again while an update is being applied.
    ''' While it is set, Valori_ValueChanged and TextBox_KeyPress return at once, so changes made by
    ''' code are not written back.
    ''' </summary>
    Private NoWrite As Boolean

    Private Sub FrmAzPre_Load(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start locked: no writes, no close box and no editing until LabelA_TextChanged has
        ' counted nine routed updates.
        NoWrite = True
        ControlBox = False
        GroupBox1.Enabled = False
        ' The Ondat calls are made from the timer tick, so they run after Load has returned.
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub

    Public Sub InitMessaggi()
        ' Hands GroupBox1 and then Label1 to Label9, in this order, to VisualizzaMessaggi together
        ' with Titolo(Me); a VB Collection is 1-based, so GroupBox1 is item 1.
        Dim Messaggi As New Collection
        Messaggi.Add(GroupBox1)
        Messaggi.Add(Label1)
        Messaggi.Add(Label2)
        Messaggi.Add(Label3)
        Messaggi.Add(Label4)
        Messaggi.Add(Label5)
        Messaggi.Add(Label6)
        Messaggi.Add(Label7)
        Messaggi.Add(Label8)
        Messaggi.Add(Label9)
        VisualizzaMessaggi(Messaggi, Titolo(Me))
    End Sub


    Private Sub LabelA_TextChanged(ByVal sender As Object, _
                                   ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Only an enabled sender is processed, and the check comes before NoWrite is touched, so a
        ' disabled sender leaves the flag as it was.
        If sender.Enabled = False Then Exit Sub
        ' nw keeps its value between calls and counts routed updates, not distinct numbers.
        ' Repeated updates for one number also count, and the counter goes back to zero on
        ' reaching nine.
        Static nw As Byte
        NoWrite = True
        Dim Temp1, Temp2 As Long
        ' Slabel0 carries the number and Slabel1 the value; Val gives 0 for text that is not
        ' numeric, and 0 matches no Case.
        Temp1 = Val(Slabel0.Text)
        Temp2 = Val(Slabel1.Text)
        ' Only the nine numbers used as the first WriteControl argument are routed; 7613 to 7620,
        ' 10410 and anything else fall through without counting.
        Select Case Temp1
            Case 7605
                EditControl(TextBox1_0, HScrollBar1_0, Temp2, False, True)
                ' Tag holds the last applied text, which the KeyPress and Validated handlers
                ' restore when input is rejected or abandoned.
                TextBox1_0.Tag = TextBox1_0.Text
                TextBox1_0.BackColor = Color.White
                nw += 1
            Case 7606
                EditControl(TextBox1_1, HScrollBar1_1, Temp2, False, True)
                TextBox1_1.Tag = TextBox1_1.Text
                TextBox1_1.BackColor = Color.White
                nw += 1
            Case 7607
                EditControl(TextBox1_2, HScrollBar1_2, Temp2, False, True)
                TextBox1_2.Tag = TextBox1_2.Text
                TextBox1_2.BackColor = Color.White
                nw += 1
            Case 7608
                EditControl(TextBox1_3, HScrollBar1_3, Temp2, False, True)
                TextBox1_3.Tag = TextBox1_3.Text
                TextBox1_3.BackColor = Color.White
                nw += 1

            Case 7609
                EditControl(TextBox1_4, HScrollBar1_4, Temp2, False, True)
                TextBox1_4.Tag = TextBox1_4.Text
                TextBox1_4.BackColor = Color.White
                nw += 1


            Case 7610
                EditControl(TextBox1_5, HScrollBar1_5, Temp2, False, True)
                TextBox1_5.Tag = TextBox1_5.Text
                TextBox1_5.BackColor = Color.White
                nw += 1

            Case 7611
                EditControl(TextBox1_6, HScrollBar1_6, Temp2, False, True)
                TextBox1_6.Tag = TextBox1_6.Text
                TextBox1_6.BackColor = Color.White
                nw += 1
            Case 7612
                EditControl(TextBox1_7, HScrollBar1_7, Temp2, False, True)
                TextBox1_7.Tag = TextBox1_7.Text
                TextBox1_7.BackColor = Color.White
                nw += 1
            Case 10409
                EditControl(TextBox1_8, HScrollBar1_8, Temp2, False, True)
                TextBox1_8.Tag = TextBox1_8.Text
                TextBox1_8.BackColor = Color.White
                nw += 1

        End Select
        ' Writes are allowed again only after the controls are updated, so ValueChanged events
        ' raised during EditControl find NoWrite set and are ignored.
        NoWrite = False
        ' Example: nine routed updates since load, or since the last unlock, bring nw to 9, which
        ' re-enables the close box and GroupBox1 and starts the count again from zero.
        If nw = 9 Then
            nw = 0
            ControlBox = True
            GroupBox1.Enabled = True
        End If
    End Sub

    Private Sub Valori_ValueChanged(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, _
                                                                         HScrollBar1_1.ValueChanged, _
                                                                         HScrollBar1_2.ValueChanged, _
                                                                         HScrollBar1_3.ValueChanged, _
                                                                         HScrollBar1_4.ValueChanged, _
                                                                         HScrollBar1_5.ValueChanged, _
                                                                         HScrollBar1_6.ValueChanged, _
                                                                         HScrollBar1_7.ValueChanged, _
                                                                         HScrollBar1_8.ValueChanged
        ' ValueChanged also fires when code sets Value, so this gate keeps routed updates from
        ' being written straight back.
        If NoWrite Then Exit Sub
        '************************************
        SetScroll(sender, 100)
        '**********************************
        Nome = sender.Name
        Valore = sender.Value
        ' Takes the text after the first underscore: for HScrollBar1_3, InStr gives 12 and Len
        ' gives 13, so Mid returns one character, 3.
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        Dim ValoreW As Long
        ' The scroll value is offset by 32768 before writing, so -100 is sent as 32668 and 0 as
        ' 32768. The text box path writes its number without this offset.
        ValoreW = Valore + 32768
        ' Suffixes 0 to 7 map to 7605+n and 7613+n, and suffix 8 maps to 10409 and 10410. The same
        ' table appears in TextBox_KeyPress and has to stay in step with LabelA_TextChanged and
        ' the Ondat and Offdat lists.
        Select Case Indice
            Case 0
                NAdd = 7605
                NAddR = 7613
            Case 1
                NAdd = 7606
                NAddR = 7614
            Case 2
                NAdd = 7607
                NAddR = 7615
            Case 3
                NAdd = 7608
                NAddR = 7616
            Case 4
                NAdd = 7609
                NAddR = 7617
            Case 5
                NAdd = 7610
                NAddR = 7618
            Case 6
                NAdd = 7611
                NAddR = 7619
            Case 7
                NAdd = 7612
                NAddR = 7620
            Case 8
                NAdd = 10409
                NAddR = 10410
        End Select
        WriteControl(NAdd, NAddR, ValoreW)
    End Sub


    Private Sub TextBox_KeyPress(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1_0.KeyPress, _
                                                                                            TextBox1_1.KeyPress, _
                                                                                            TextBox1_2.KeyPress, _
                                                                                            TextBox1_3.KeyPress, _
                                                                                            TextBox1_4.KeyPress, _
                                                                                            TextBox1_5.KeyPress, _
                                                                                            TextBox1_6.KeyPress, _
                                                                                            TextBox1_7.KeyPress, _
                                                                                            TextBox1_8.KeyPress
        ' Same gate as the scroll bars: while updates are being applied, or before the first one,
        ' Enter writes nothing.
        If NoWrite Then Exit Sub
        Dim asciiChar As Integer
        asciiChar = Asc(e.KeyChar)
        ' Only the Enter key is acted on; every other key passes to the text box unchanged.
        Select Case asciiChar
            Case Keys.Return
                Dim contatore As Integer
                Dim Unodcontrollare As String
                ' Each character is tested on its own, so a character IsNumeric rejects by itself,
                ' such as a minus sign or a decimal point, fails and the text reverts to the Tag
                ' value.
                For contatore = 1 To Len(sender.text)
                    Unodcontrollare = (Mid(sender.text, contatore, 1))
                    If Not (IsNumeric(Unodcontrollare)) Then
                        ' The red colour stays visible while the modal MsgBox is open and turns
                        ' white once it is dismissed.
                        sender.backcolor = Color.Red
                        sender.text = sender.tag
                        MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                        sender.backcolor = Color.White
                        Exit Sub
                    End If
                Next
                ' Empty text, or a value above 65535, is rejected the same way, so accepted input
                ' runs from 0 to 65535.
                If Len(sender.text) = 0 OrElse CInt(sender.text) > 65535 Then
                    sender.backcolor = Color.Red
                    sender.text = sender.tag
                    MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                    sender.backcolor = Color.White
                    Exit Sub
                End If
                Nome = sender.Name
                Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
                Dim Valore As Long
                ' The text is converted implicitly and passed to WriteControl as typed, with no
                ' 32768 offset.
                Valore = sender.text
                ' GreenYellow marks a value sent with Enter; Validated and GotFocus turn it white
                ' again.
                sender.backcolor = Color.GreenYellow
                Select Case Indice
                    Case 0
                        NAdd = 7605
                        NAddR = 7613
                    Case 1
                        NAdd = 7606
                        NAddR = 7614
                    Case 2
                        NAdd = 7607
                        NAddR = 7615
                    Case 3
                        NAdd = 7608
                        NAddR = 7616
                    Case 4
                        NAdd = 7609
                        NAddR = 7617
                    Case 5
                        NAdd = 7610
                        NAddR = 7618
                    Case 6
                        NAdd = 7611
                        NAddR = 7619
                    Case 7
                        NAdd = 7612
                        NAddR = 7620
                    Case 8
                        NAdd = 10409
                        NAddR = 10410
                End Select
                WriteControl(NAdd, NAddR, Valore)
        End Select
    End Sub

    Private Sub TextBox_Validated(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles TextBox1_0.Validated, _
                                                                       TextBox1_1.Validated, _
                                                                       TextBox1_2.Validated, _
                                                                       TextBox1_3.Validated, _
                                                                       TextBox1_4.Validated, _
                                                                       TextBox1_5.Validated, _
                                                                       TextBox1_6.Validated, _
                                                                       TextBox1_7.Validated, _
                                                                       TextBox1_8.Validated
        ' A successful Enter does not change Tag, so leaving the box brings back the text it had
        ' on gaining focus. The text changes only when LabelA_TextChanged applies a new value and
        ' Tag.
        sender.text = sender.tag
        sender.backcolor = Color.White
    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) Handles TextBox1_0.GotFocus, _
                                                                      TextBox1_1.GotFocus, _
                                                                      TextBox1_2.GotFocus, _
                                                                      TextBox1_3.GotFocus, _
                                                                      TextBox1_4.GotFocus, _
                                                                      TextBox1_5.GotFocus, _
                                                                      TextBox1_6.GotFocus, _
                                                                      TextBox1_7.GotFocus, _
                                                                      TextBox1_8.GotFocus
        ' Saves the text at focus time, so rejected or abandoned input can be restored from Tag.
        sender.tag = sender.text
        sender.backcolor = Color.White
    End Sub

End Class
