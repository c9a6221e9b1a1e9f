''' <summary>
''' Shows a set of numbered values and lets the user change them, reading and writing through shared
''' helpers (Ondat, Offdat, EditControl, WriteControl). Load locks the form and starts Timer1 once;
''' the tick subscribes to addresses 204–221, 4028–4031 and 83, and FormClosed unsubscribes the same
''' list. Each value that arrives goes through the Slabel0/Slabel1 pair into LabelA_TextChanged,
''' which fills the matching control and unlocks the group once twelve distinct addresses have
''' answered. The NoWrite flag stops the scrollbar and Enter-key handlers from writing back while
''' incoming values are being put into the controls, and each text box's Tag holds the value to
''' restore when an edit is rejected or abandoned.
''' </summary>
Public Class FrmAzPre
    ''' <summary>
    ''' True while incoming values are being put into the controls, so ValueChanged and KeyPress
    ''' don't send those values back. It starts True on Load and only turns False after the first
    ''' value arrives.
    ''' </summary>
    Dim NoWrite As Boolean
    ''' <summary>
    ''' Holds bit 4096 of the value at address 83. It decides whether the TextBox1_9/TextBox1_10
    ''' group is enabled when the form unlocks.
    ''' </summary>
    Dim attiva As Boolean = False

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Cont As Integer

        ' Turning the timer off first makes this a single run after Load, so the subscriptions are
        ' made only once.
        Timer1.Enabled = False

        ' Cont 0 to 17 covers addresses 204 through 221, which include the 213–221 addresses used
        ' as the second argument of WriteControl.
        For Cont = 0 To 17         'lettura
            Ondat((204 + Cont))
        Next
        Ondat(4028)
        Ondat(4029)
        Ondat(4030)
        Ondat(4031)
        Ondat(83)


    End Sub

    Private Sub FrmAZPRE_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Dim Cont As Integer

        ' Offdat uses exactly the same address list as the tick, so every subscription made there
        ' is released here.
        For Cont = 0 To 17
            Offdat((204 + Cont))
        Next
        Offdat(4028)
        Offdat(4029)
        Offdat(4030)
        Offdat(4031)
        Offdat(83)

    End Sub


    Private Sub FrmAzPre_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Call modifyHscroll(Me)

        ' The form stays read-only (no ControlBox, GroupBox1 disabled) until LabelA_TextChanged
        ' has counted enough answers.
        NoWrite = True

        ControlBox = False
        GroupBox1.Enabled = False

        Timer1.Enabled = True       'lettura

        Call InitMessaggi()

        TopMost = True
        MdiParent = MDIForm

    End Sub
    Sub InitMessaggi()
        Call AggiornaLabel(Me)
    End Sub


    ''' <summary>
    ''' Counts distinct addresses answered so far; only the twelve addresses handled in the Select
    ''' add to it.
    ''' </summary>
    Dim cont As Byte
    ''' <summary>
    ''' Addresses already counted, used to undo an increment when the same address arrives a second
    ''' time.
    ''' </summary>
    Dim ricevuti As New System.Collections.Generic.List(Of Long)
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        Dim NAdd As Long
        Dim NAdvalue As Long

        ' The sender is Slabel0 or Slabel1, reached through late binding.
        If sender.Enabled = False Then
            Exit Sub
        End If
        NoWrite = True

        ' The address and value are read as a pair from the two labels, so both labels must hold
        ' matching data when either text changes.
        NAdd = Val(Slabel0.Text)
        NAdvalue = Val(Slabel1.Text)
        ' A snapshot taken before the Select lets the code below tell whether this address changed
        ' the count.
        Dim contPrima As Byte = cont

        Select Case NAdd
            Case 204                 'nome depuratore
                EditControl(TextBox1_0, HScrollBar1_0, NAdvalue, False, True)
                ' Tag records the received value as the restore point for the KeyPress, Validated
                ' and GotFocus handlers.
                TextBox1_0.Tag = TextBox1_0.Text
                TextBox1_0.BackColor = Color.White
                cont += 1
            Case 205                 'caldaia 
                EditControl(TextBox1_1, HScrollBar1_1, NAdvalue, False, True)
                TextBox1_1.Tag = TextBox1_1.Text
                TextBox1_1.BackColor = Color.White
                cont += 1
            Case 206                 'HACCP
                EditControl(TextBox1_2, HScrollBar1_2, NAdvalue, False, True)
                TextBox1_2.Tag = TextBox1_2.Text
                TextBox1_2.BackColor = Color.White
                cont += 1
            Case 207                 'Elettrovalvole
                EditControl(TextBox1_3, HScrollBar1_3, NAdvalue, False, True)
                TextBox1_3.Tag = TextBox1_3.Text
                TextBox1_3.BackColor = Color.White
                cont += 1
            Case 208                 'guarnizioni
                EditControl(TextBox1_4, HScrollBar1_4, NAdvalue, False, True)
                TextBox1_4.Tag = TextBox1_4.Text
                TextBox1_4.BackColor = Color.White
                cont += 1
            Case 209                 'macine
                EditControl(TextBox1_5, HScrollBar1_5, NAdvalue, False, True)
                TextBox1_5.Tag = TextBox1_5.Text
                TextBox1_5.BackColor = Color.White
                ' The macine row stays disabled unless IsExp holds for TipoMacchina; this check
                ' runs on every arrival of address 209.
                If IsExp(TipoMacchina) = False Then
                    Label6.Enabled = False
                    TextBox1_5.Enabled = False
                    HScrollBar1_5.Enabled = False
                End If
                cont += 1
            Case 210                 'Filtri caffè
                EditControl(TextBox1_6, HScrollBar1_6, NAdvalue, False, True)
                TextBox1_6.Tag = TextBox1_6.Text
                TextBox1_6.BackColor = Color.White
                cont += 1
            Case 211                 'Fondi
                ' Addresses 211 and 4028 are shown as plain text without EditControl; no scrollbar
                ' is linked to them and KeyPress does not handle them.
                TextBox1_7.BackColor = Color.White
                TextBox1_7.Text = NAdvalue
                TextBox1_7.Tag = TextBox1_7.Text
                cont += 1
            Case 212                 'Ricarica fondi
                EditControl(TextBox1_8, HScrollBar1_8, NAdvalue, False, True)
                TextBox1_8.Tag = TextBox1_8.Text
                TextBox1_8.BackColor = Color.White
                cont += 1

            Case 4028                ' valore decalcificazione
                TextBox1_9.BackColor = Color.White
                TextBox1_9.Text = NAdvalue
                TextBox1_9.Tag = TextBox1_9.Text
                cont += 1
            Case 4029                'n_caff/10 ricarica decalcificazione
                EditControl(TextBox1_10, HScrollBar1_10, NAdvalue, False, True)
                TextBox1_10.Tag = TextBox1_10.Text
                TextBox1_10.BackColor = Color.White
                cont += 1
            Case 83
                cont += 1
                ' The bit test is nonzero when bit 12 is set; for example, 4097 sets attiva, while
                ' 4095 clears it.
                If (NAdvalue And 4096) Then    'decalcificazione abilitata
                    attiva = True
                Else
                    attiva = False
                End If

        End Select
        If cont <> contPrima Then
            ' If the address was seen before, the increment is undone. For example, a second 204
            ' leaves cont at its old value, so repeats cannot reach 12.
            If ricevuti.Contains(NAdd) Then cont = contPrima Else ricevuti.Add(NAdd)
        End If
        ' From here on, user changes are sent. This happens even before the group is unlocked.
        NoWrite = False

        ' Twelve cases count, each address only once, so the group unlocks only after
        ' every address has answered.
        If cont >= 12 Then
            ControlBox = True
            GroupBox1.Enabled = True

            ' For machines where IsSol holds, the guarnizioni, filtri, fondi and ricarica rows
            ' stay disabled even after the unlock.
            If IsSol(TipoMacchina) Then

                Label5.Enabled = False  'guarnizioni
                Label7.Enabled = False  'filtri caffè
                Label8.Enabled = False  'fondi
                Label9.Enabled = False  'ricarica fondi


                TextBox1_4.Enabled = False  'guarnizioni
                TextBox1_6.Enabled = False      'filtri caffè
                TextBox1_7.Enabled = False      'fondi
                TextBox1_8.Enabled = False      'ricarica fondi

                HScrollBar1_4.Enabled = False   'guarnizioni
                HScrollBar1_6.Enabled = False   'filtri caffè
                HScrollBar1_8.Enabled = False   'ricarica fondi
            End If
            If attiva = True Then

                Label10.Enabled = True
                TextBox1_9.Enabled = True
                Label11.Enabled = True
                TextBox1_10.Enabled = True
                HScrollBar1_10.Enabled = True
            Else

                    Label10.Enabled = False
                    TextBox1_9.Enabled = False
                    Label11.Enabled = False
                    TextBox1_10.Enabled = False
                    HScrollBar1_10.Enabled = False
            End If
        End If

    End Sub

    Private Sub Valori_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_10.ValueChanged

        Dim ADD As Long

        ' EditControl moves the scrollbars while values arrive; without this guard each of those
        ' moves would be written back.
        If NoWrite Then
            Exit Sub
        End If

        Nome = sender.Name
        Valore = sender.Value

        ' Takes the text after the first underscore in the control name. For example,
        ' "HScrollBar1_10" gives InStr 12 and Len 14, so Mid returns "10".
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        ' The scrollbar value is sent with 32768 added, so a value of 100 goes out as 32868. The
        ' Enter-key path sends the typed number without this offset.
        ADD = Valore + 32768
        ' Each index gives the read address and a second address for WriteControl. For rows 0–8
        ' the second address is the first plus 9; index 10 pairs 4029 with 4031.
        Select Case Indice
            Case 0
                NAdd = 204
                NAddR = 213

            Case 1
                NAdd = 205
                NAddR = 214
            Case 2
                NAdd = 206
                NAddR = 215
            Case 3
                NAdd = 207
                NAddR = 216
            Case 4
                NAdd = 208
                NAddR = 217
            Case 5
                NAdd = 209
                NAddR = 218
            Case 6
                NAdd = 210
                NAddR = 219
            Case 8
                NAdd = 212
                NAddR = 221
            Case 10
                NAdd = 4029
                NAddR = 4031

        End Select

        Call WriteControl(NAdd, NAddR, ADD)

    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1_0.KeyPress, TextBox1_1.KeyPress, TextBox1_2.KeyPress, TextBox1_3.KeyPress, TextBox1_4.KeyPress, TextBox1_5.KeyPress, TextBox1_6.KeyPress, TextBox1_8.KeyPress, TextBox1_10.KeyPress
        Dim n As Integer
        Dim st As String
        Dim add As Long

        If NoWrite = True Then
            Exit Sub
        End If

        n = Asc(e.KeyChar)

        ' Nothing is sent until Enter is pressed; other keys only edit the text.
        If n = Keys.Enter Then
            ' Checking each character on its own rejects signs, decimal points and spaces, so only
            ' unsigned whole numbers pass.
            For n = 1 To Len(sender.text)
                st = Mid(sender.text, n, 1)
                If Not IsNumeric(st) Then
                    sender.backcolor = Color.Red
                    sender.text = sender.tag
                    MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                    sender.backcolor = Color.White
                    Exit Sub
                End If
            Next n

            ' Together with the digit check, this limits accepted input to 0–65535; an empty box
            ' is rejected as well.
            If Len(sender.text) = 0 OrElse CInt(sender.text) > 65535 Then
                sender.backcolor = Color.Red
                sender.text = sender.tag
                MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                sender.backcolor = Color.White
                Exit Sub
            End If

            Nome = sender.Name
            Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

            add = sender.text

            ' GreenYellow marks a value that has been sent. It turns White again when the next
            ' reading for that address arrives or focus leaves.
            sender.backcolor = Color.GreenYellow

            Select Case Indice
                Case 0
                    NAdd = 204
                    NAddR = 213
                Case 1
                    NAdd = 205
                    NAddR = 214
                Case 2
                    NAdd = 206
                    NAddR = 215
                Case 3
                    NAdd = 207
                    NAddR = 216
                Case 4
                    NAdd = 208
                    NAddR = 217
                Case 5
                    NAdd = 209
                    NAddR = 218
                Case 6
                    NAdd = 210
                    NAddR = 219
                Case 8
                    NAdd = 212
                    NAddR = 221
                Case 10
                    NAdd = 4029
                    NAddR = 4031

            End Select
            ' The typed number is passed as it stands, using the same address mapping as the
            ' scrollbar handler.
            Call WriteControl(NAdd, NAddR, add)
        End If

    End Sub

    Private Sub TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1_0.Validated, TextBox1_1.Validated, TextBox1_2.Validated, TextBox1_3.Validated, TextBox1_4.Validated, TextBox1_5.Validated, TextBox1_6.Validated, TextBox1_7.Validated, TextBox1_8.Validated, TextBox1_9.Validated, TextBox1_10.Validated
        ' Leaving a box throws away any text that was not sent and puts back the Tag value, which
        ' is the last value received or the text present at focus.
        sender.text = sender.tag
        sender.backcolor = Color.White
    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1_0.GotFocus, TextBox1_1.GotFocus, TextBox1_2.GotFocus, TextBox1_3.GotFocus, TextBox1_4.GotFocus, TextBox1_5.GotFocus, TextBox1_6.GotFocus, TextBox1_7.GotFocus, TextBox1_8.GotFocus, TextBox1_9.GotFocus, TextBox1_10.GotFocus

        ' The text present on entry becomes the restore point for a rejected entry or for leaving
        ' the box.
        sender.tag = sender.text
        sender.backcolor = Color.White
    End Sub


End Class
