''' <summary>
''' Shows and edits six numeric values held at addresses 192 to 197. On load, a one-shot timer calls
''' Seriale.Ondat for each address, and closing the form calls Seriale.Offdat for the same six.
''' Incoming data arrives as text in Slabel0 (address) and Slabel1 (value), and their change handler
''' copies the value into the matching text box and its Tag. Pressing Enter in a box checks the
''' entry and passes it to WriteControl with the address pair 192+n and 198+n. NoWrite stops key
''' handling while the label handler fills boxes.
''' </summary>
Public Class FrmPassword
    Dim NoWrite As Boolean

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled first, so the Ondat loop runs only once per form load.
        Timer1.Enabled = False

        Dim Indice As Integer
        For Indice = 0 To 5
            Seriale.Ondat(192 + Indice)
        Next Indice
    End Sub

    Private Sub FrmPassword_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim Indice As Integer
        For Indice = 0 To 5
            ' Mirrors the timer loop, releasing the same six addresses with Offdat.
            Seriale.Offdat(192 + Indice)
        Next Indice
    End Sub

    Private Sub FrmPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Turns off the cross-thread check, so controls can be changed from threads other than the
        ' UI thread without an exception.
        Form.CheckForIllegalCrossThreadCalls = False
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
        MdiParent = MDIForm
    End Sub

    Public Sub InitMessaggi()
        'Inizializzo le Label della Form

        Call AggiornaLabel(Me)

    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        Dim IndirizzoPC As Long
        Dim Valore As Long

        ' The sender is late-bound, so Enabled is resolved at run time on whichever label fired.
        If sender.Enabled = False Then Exit Sub
        NoWrite = True

        'Condizione che esclude il caso iniziale da inizializzazione
        IndirizzoPC = Val(Slabel0.Text)
        Valore = Val(Slabel1.Text)

        Select Case IndirizzoPC
            Case 192 To 197
                'Lettura Dati

            Case Else
                NoWrite = False
                Exit Sub
        End Select
        ' For example, address 195 gives index 3, so TextBox1_3 receives the value.
        Costanti.Indice = IndirizzoPC - 192

        Select Case Costanti.Indice
            Case 0
                TextBox1_0.Text = CType(Valore, String)
                ' Tag keeps the last accepted value, which rejected or abandoned edits fall back
                ' to.
                TextBox1_0.Tag = TextBox1_0.Text
                TextBox1_0.BackColor = Color.White
            Case 1
                TextBox1_1.Text = CType(Valore, String)
                TextBox1_1.Tag = TextBox1_1.Text
                TextBox1_1.BackColor = Color.White
            Case 2
                TextBox1_2.Text = CType(Valore, String)
                TextBox1_2.Tag = TextBox1_2.Text
                TextBox1_2.BackColor = Color.White
            Case 3
                TextBox1_3.Text = CType(Valore, String)
                TextBox1_3.Tag = TextBox1_3.Text
                TextBox1_3.BackColor = Color.White
            Case 4
                TextBox1_4.Text = CType(Valore, String)
                TextBox1_4.Tag = TextBox1_4.Text
                TextBox1_4.BackColor = Color.White
            Case 5
                TextBox1_5.Text = CType(Valore, String)
                TextBox1_5.Tag = TextBox1_5.Text
                TextBox1_5.BackColor = Color.White
        End Select

        NoWrite = False
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1_0.KeyPress, TextBox1_1.KeyPress, TextBox1_2.KeyPress, TextBox1_3.KeyPress, TextBox1_4.KeyPress, TextBox1_5.KeyPress

        Dim MaxValore As Long
        If NoWrite Then Exit Sub
        ' Only Enter (code 13) triggers validation and writing; other keys reach the box
        ' unchanged.
        Select Case Asc(e.KeyChar)
            Case 13
                Costanti.Nome = sender.Name
                Select Case Costanti.Nome
                    Case "TextBox1_0", "TextBox1_1", "TextBox1_2", "TextBox1_3"
                        MaxValore = 99999
                    Case "TextBox1_4", "TextBox1_5"
                        MaxValore = 9999
                End Select
                Dim Indice As Integer

                ' Each character is tested on its own, so a sign or decimal point rejects the
                ' entry.
                For Indice = 1 To Len(sender.text)
                    Dim s As String
                    s = Mid(sender.text, Indice, 1)
                    If Not IsNumeric(s) Then
                        sender.backcolor = Color.Red
                        sender.text = sender.tag
                        MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                        sender.backcolor = Color.White
                        Exit Sub
                    End If
                Next Indice
                ' An empty box fails, and so does 123456 in TextBox1_0, because it exceeds 99999.
                If Len(sender.text) = 0 OrElse CLng(sender.text) > MaxValore Then
                    sender.backcolor = Color.Red
                    sender.text = sender.tag
                    MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                    sender.backcolor = Color.White
                    Exit Sub
                End If
                sender.backcolor = Color.GreenYellow
                Costanti.Nome = sender.Name
                Costanti.Valore = sender.text
                ' Takes the text after the underscore: "TextBox1_4" yields "4", giving NAdd 196
                ' and NAddR 202.
                Costanti.Indice = Mid$(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))

                Costanti.NAdd = 192 + CInt(Costanti.Indice)
                Costanti.NAddR = 198 + CInt(Costanti.Indice)

                WriteControl(Costanti.NAdd, Costanti.NAddR, Costanti.Valore)
        End Select
    End Sub

    Private Sub TextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Puts back the Tag value, discarding any edit not confirmed with Enter.
        sender.text = sender.tag
        sender.backcolor = Color.White
    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Records the current text on focus, so a later rejected entry can be reverted to it.
        sender.tag = sender.text
        sender.backcolor = Color.White
    End Sub
End Class
