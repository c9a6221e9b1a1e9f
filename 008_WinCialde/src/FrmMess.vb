''' <summary>
''' Shows and edits a set of device values at addresses 6732 to 6740 and 7593 to 7598, starting with
''' every editor locked. A one-shot timer started on load calls OnDat for those addresses, and
''' closing the form calls Offdat for the same list. Incoming values arrive through Slabel0 (the
''' address) and Slabel1 (the value). LabelA_TextChanged routes them into text boxes, scroll bars,
''' radio buttons and the vLingua table, and unlocks the editors after six counted updates. User
''' edits go out through WriteControl, and the shared NoWrite flag stops values pushed in by the
''' label handler from being written back.
''' </summary>
Public Class FrmMess
    Dim NoWrite As Boolean
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim I As Int32
        ' Disabling the timer first makes this tick run only once, after the form has loaded.
        Timer1.Enabled = False
        ' Addresses 6732 to 6740 fill the vLingua text slots; the six that follow are the values
        ' shown in the editors.
        For I = 0 To 8
            OnDat(6732 + I)
        Next I
        OnDat(7593)
        OnDat(7594)
        OnDat(7595)
        OnDat(7596)
        OnDat(7597)
        OnDat(7598)
    End Sub
    Private Sub FrmMess_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim I As Int32
        ' Releases the same fifteen addresses that the timer tick passed to OnDat.
        For I = 0 To 8
            Offdat(6732 + I)
        Next I
        Offdat(7593)
        Offdat(7594)
        Offdat(7595)
        Offdat(7596)
        Offdat(7597)
        Offdat(7598)
    End Sub

    Private Sub FrmMess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stays True until the first incoming value has been handled, so control events raised
        ' while the form is built write nothing.
        NoWrite = True
        Timer1.Enabled = True
        ' The editors stay locked, and the form can't be closed from its control box, until
        ' LabelA_TextChanged has counted six updates.
        ControlBox = False
        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        TextBox1.Enabled = False
        HScrollBar1.Enabled = False
        TextBox4.Enabled = False
        HScrollBar2.Enabled = False
        InitMessaggi()
        Me.TopMost = True
    End Sub
    Public Sub InitMessaggi()
        Dim I As Byte
        Dim X As Control
        Dim Y As Control
        Dim M As Collection
        M = New Collection
        M.Add(GroupBox1)
        M.Add(GroupBox2)
        M.Add(Label3)
        M.Add(Label34)
        VisualizzaMessaggi(M, Titolo(Me))
        I = NumForm(Me)
        ' Every non-TextBox child of a GroupBox takes its caption from row NumForm(Me) of Matrice,
        ' at column 6 plus its TabIndex; a label with TabIndex 2 reads column 8.
        For Each X In Me.Controls
            If X.GetType.Name = "GroupBox" Then
                For Each Y In X.Controls
                    If Y.GetType.Name <> "TextBox" Then
                        Y.Text = Matrice(I, 6 + Y.TabIndex)
                    End If
                Next Y
            End If
        Next X

    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        ' Disabled labels are ignored.
        If sender.Enabled = False Then Exit Sub
        Dim II As Long
        Dim Kcx As Object
        Dim ISins As Int32
        Dim ixf As Double
        ' Blocks the write-back handlers while the controls below are set from the device value.
        NoWrite = True
        ixf = Val(Slabel0.Text)
        ' When NUdat is at most 3, the value is read as a number; otherwise it is kept as text.
        If NUdat <= 3 Then
            Kcx = Val(Slabel1.Text)
        Else
            Kcx = Slabel1.Text
        End If
        II = ixf
        Select Case II
            Case 7593
                TextBox2.Text = Kcx
                TextBox2.Tag = TextBox2.Text
                TextBox2.BackColor = Color.White
                ' r counts updates to 7593 to 7598. Repeats count too, so any six such updates
                ' unlock the editors.
                r = r + 1
            Case 7594
                TextBox3.Text = Kcx
                TextBox3.Tag = TextBox3.Text
                TextBox3.BackColor = Color.White
                r = r + 1
            Case 7595
                EditControl(TextBox4, HScrollBar2, Kcx, False, False)
                ' The unit is appended after EditControl has set the box.
                TextBox4.Text = TextBox4.Text + " sec."
                r = r + 1
            Case 7596
                ' Values 0 to 3 select one of four buttons. Any other value leaves the selection
                ' unchanged but still counts toward r.
                Select Case Kcx
                    Case 0
                        RadioButton1.Checked = True
                    Case 1
                        RadioButton2.Checked = True
                    Case 2
                        RadioButton3.Checked = True
                    Case 3
                        RadioButton4.Checked = True
                End Select
                r = r + 1
            Case 7597
                Select Case Kcx
                    Case 0
                        RadioButton5.Checked = True
                    Case 1
                        RadioButton6.Checked = True
                    Case 2
                        RadioButton7.Checked = True
                    Case 3
                        RadioButton8.Checked = True
                End Select
                r = r + 1
            Case 7598
                Nlingua2 = Kcx
                ' vLingua has slots 0 to 9. Larger values pin the bar at its maximum and still
                ' count toward r.
                If Nlingua2 > 9 Then
                    HScrollBar1.Value = HScrollBar1.Maximum
                Else
                    ' The language name is shown only once all nine text slots have been received.
                    If OkDat(6732) And OkDat(6733) And OkDat(6734) And OkDat(6735) And OkDat(6736) _
                        And OkDat(6737) And OkDat(6738) And OkDat(6739) And OkDat(6740) Then
                        EditControl(TextBox1, HScrollBar1, Kcx, False, False)
                        TextBox1.Text = vLingua(Nlingua2)
                    End If
                End If
                r = r + 1

            Case 6732 To 6740
                ' The address offset picks the slot: 6735 stores into vLingua(3). If index 7598 is
                ' already known, the shown text is refreshed.
                ISins = II - 6732
                vLingua(ISins) = Kcx
                If OkDat(7598) AndAlso Nlingua2 <= 9 Then TextBox1.Text = vLingua(Nlingua2)
        End Select
        ' Writes are enabled after any incoming value, including the first one.
        NoWrite = False
        ' At six counted updates, the counter resets and every editor and the control box are
        ' enabled.
        If r = 6 Then
            r = 0
            ControlBox = True
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            TextBox1.Enabled = True
            HScrollBar1.Enabled = True
            TextBox4.Enabled = True
            HScrollBar2.Enabled = True
        End If
    End Sub
    'contatore di stato 
    Private vLingua(9) As String
    ''' <summary>
    ''' Number of counted updates since the last unlock; it is reset to 0 when it reaches 6.
    ''' </summary>
    Dim r As Integer
    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        ' LabelA_TextChanged sets this flag while it moves the bar, which stops device values from
        ' being written back.
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        NAdd = 7598
        ' Each write pairs the address with the one six above it, here 7604.
        NAddR = NAdd + 6
        WriteControl(NAdd, NAddR, Valore)
    End Sub
    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        NAdd = 7595
        NAddR = NAdd + 6
        WriteControl(NAdd, NAddR, Valore)
    End Sub
    Private Sub Riga1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, _
        RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged

        If NoWrite Then Exit Sub
        Nome = sender.Name
        ' The value comes from the button that raised the event: RadioButton3 writes 2 to 7596.
        Select Case Nome
            Case "RadioButton1"
                Valore = 0
            Case "RadioButton2"
                Valore = 1
            Case "RadioButton3"
                Valore = 2
            Case "RadioButton4"
                Valore = 3
        End Select
        NAdd = 7596
        NAddR = NAdd + 6
        WriteControl(NAdd, NAddR, Valore)
    End Sub
    Private Sub Riga2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged, _
        RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged

        If NoWrite Then Exit Sub
        Nome = sender.Name
        ' Uses the same mapping as the first row, for address 7597: RadioButton5 to RadioButton8
        ' write 0 to 3.
        Select Case Nome
            Case "RadioButton5"
                Valore = 0
            Case "RadioButton6"
                Valore = 1
            Case "RadioButton7"
                Valore = 2
            Case "RadioButton8"
                Valore = 3
        End Select
        NAdd = 7597
        NAddR = NAdd + 6
        WriteControl(NAdd, NAddR, Valore)
    End Sub
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress, TextBox3.KeyPress
        If NoWrite Then Exit Sub
        Dim K As String
        Dim I As Integer
        Dim D As Integer
        D = Asc(e.KeyChar)
        ' Only the Enter key submits; other keys just edit the text.
        If D <> 13 Then Exit Sub
        ' Every character must be a digit, so signs and decimal points are rejected and the text
        ' reverts to the value saved in Tag.
        For I = 1 To Len(sender.text)
            K = Mid(sender.text, I, 1)
            If Not IsNumeric(K) Then
                sender.backcolor = Color.Red
                sender.text = sender.tag
                MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                sender.backcolor = Color.White
                Exit Sub
            End If
        Next I
        ' Accepts one significant digit from 0 to 4. For example, '03' trims to '3' and passes,
        ' '10' keeps two digits and fails, '5' exceeds 4 and fails, and '0' trims to empty and
        ' passes.
        If Len(sender.text) = 0 OrElse CStr(sender.text).TrimStart("0"c).Length > 1 OrElse CInt(sender.text) > 4 Then
            sender.backcolor = Color.Red
            sender.text = sender.tag
            MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
            sender.backcolor = Color.White
            Exit Sub
        End If
        Nome = sender.Name
        Valore = sender.text
        ' Green marks a sent value. Tag still holds the text from when the box took focus, so
        ' leaving the box shows that text until the device value arrives through
        ' LabelA_TextChanged.
        sender.backcolor = Color.GreenYellow
        Select Case Nome
            Case "TextBox2"
                NAdd = 7593
                NAddR = NAdd + 6
            Case "TextBox3"
                NAdd = 7594
                NAddR = NAdd + 6
        End Select
        WriteControl(NAdd, NAddR, Valore)
    End Sub
    Private Sub TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Validated, _
      TextBox3.Validated
        ' Drops any unsent edit by restoring the text saved in Tag.
        sender.text = sender.tag
        sender.backcolor = Color.White
    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus, _
           TextBox3.GotFocus
        ' Saves the current text as the value to restore after a rejected or abandoned edit.
        sender.tag = sender.text
        sender.backcolor = Color.White
    End Sub
End Class
