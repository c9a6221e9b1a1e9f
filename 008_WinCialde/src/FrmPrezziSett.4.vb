' Turns edits on a seven-by-ten grid of price controls into calls to WriteControl, each passing a
' pair of numeric addresses and the new value. Each scroll bar group, HScrollBar1 to HScrollBar7,
' has its own ValueChanged handler. One KeyPress handler serves all seventy text boxes and accepts
' a typed value from 0 to 50 when Enter is pressed. Every path reads the group digit and the 0-9
' suffix from the control's name, adds a base chosen by Variabili.FlagEvent plus ten per group,
' and sends the result. The shared Variabili fields and the form's NoWrite flag carry state
' between handlers, while GotFocus saves a box's text in Tag and Validated puts it back.
Option Explicit On

Partial Public Class FrmPrezziSett
    Inherits System.Windows.Forms.Form

#Region "Variabili Private"
#End Region

    'gestione prezzi Settimana colonna A
    Private Sub PrezziSett_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_1.ValueChanged
        ' NoWrite exits before any shared Variabili field is touched, so code that sets Value on
        ' these bars while NoWrite is True moves them without calling WriteControl.
        If NoWrite = True Then Exit Sub

        ' sender is declared as Object, so Name and Value are resolved by late binding, which only
        ' compiles with Option Strict off.
        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        ' Indice is everything after the underscore. For HScrollBar3_7, InStr gives 12 and Len
        ' gives 13, so Mid(name, 13, 1) yields "7" and each bar lands in its own 0-9 slot of the
        ' group.
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

        ' FlagEvent selects one of two address banks, and in each the address NAdd and its
        ' companion NAddR are exactly 100 apart. Group 1 uses offsets 0-9, so with FlagEvent 2
        ' HScrollBar1_0 writes 7193/7293 and HScrollBar1_9 writes 7202/7302.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice)
            Variabili.NAddR = 7293 + CInt(Variabili.Indice)
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice)
            Variabili.NAddR = 7493 + CInt(Variabili.Indice)
        End If

        ' Valore holds the bar's Value, and CLng hands it on as a Long. The same call closes every
        ' handler in this file.
        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub

    'gestione prezzi domenica riga A
    Private Sub PrezziSett_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2_9.ValueChanged, HScrollBar2_8.ValueChanged, HScrollBar2_7.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_0.ValueChanged
        ' Same gate and name parsing as the group 1 handler; only the +10 offset below differs.
        If NoWrite = True Then Exit Sub

        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))


        ' Group 2 sits ten slots above group 1. With FlagEvent 3, HScrollBar2_4 gives 7393+4+10 =
        ' 7407 and 7507.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 10
            Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 10
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 10
            Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 10
        End If

        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub

    'gestione prezzi domenica riga B
    Private Sub PrezziSett_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar3_9.ValueChanged, HScrollBar3_8.ValueChanged, HScrollBar3_7.ValueChanged, HScrollBar3_6.ValueChanged, HScrollBar3_5.ValueChanged, HScrollBar3_4.ValueChanged, HScrollBar3_3.ValueChanged, HScrollBar3_2.ValueChanged, HScrollBar3_1.ValueChanged, HScrollBar3_0.ValueChanged

        ' Same gate as the other groups, so programmatic changes with NoWrite set send nothing.
        If NoWrite = True Then Exit Sub

        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

        ' Offset 20 for group 3. With FlagEvent 2, HScrollBar3_7 gives 7193+7+20 = 7220 and 7320.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 20
            Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 20
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 20
            Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 20
        End If
        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub

    'gestione prezzi domenica riga C
    Private Sub PrezziSett_4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar4_9.ValueChanged, HScrollBar4_8.ValueChanged, HScrollBar4_7.ValueChanged, HScrollBar4_6.ValueChanged, HScrollBar4_5.ValueChanged, HScrollBar4_4.ValueChanged, HScrollBar4_3.ValueChanged, HScrollBar4_2.ValueChanged, HScrollBar4_1.ValueChanged, HScrollBar4_0.ValueChanged

        ' Gate and parsing are the same as in the groups above.
        If NoWrite = True Then Exit Sub

        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

        ' Offset 30 for group 4. With FlagEvent 3, HScrollBar4_0 gives 7393+0+30 = 7423 and 7523.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 30
            Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 30
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 30
            Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 30
        End If
        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub

    'gestione prezzi domenica riga D
    Private Sub PrezziSett_5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar5_9.ValueChanged, HScrollBar5_8.ValueChanged, HScrollBar5_7.ValueChanged, HScrollBar5_6.ValueChanged, HScrollBar5_5.ValueChanged, HScrollBar5_4.ValueChanged, HScrollBar5_3.ValueChanged, HScrollBar5_2.ValueChanged, HScrollBar5_1.ValueChanged, HScrollBar5_0.ValueChanged

        If NoWrite = True Then Exit Sub

        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

        ' Offset 40 for group 5. With FlagEvent 2, HScrollBar5_9 gives 7193+9+40 = 7242 and 7342.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 40
            Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 40
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 40
            Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 40
        End If
        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub

    'gestione prezzi domenica riga E
    Private Sub PrezziSett_6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar6_9.ValueChanged, HScrollBar6_8.ValueChanged, HScrollBar6_7.ValueChanged, HScrollBar6_6.ValueChanged, HScrollBar6_5.ValueChanged, HScrollBar6_4.ValueChanged, HScrollBar6_3.ValueChanged, HScrollBar6_2.ValueChanged, HScrollBar6_1.ValueChanged, HScrollBar6_0.ValueChanged

        If NoWrite = True Then Exit Sub

        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

        ' Offset 50 for group 6. With FlagEvent 3, HScrollBar6_5 gives 7393+5+50 = 7448 and 7548.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 50
            Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 50
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 50
            Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 50
        End If
        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub

    'gestione prezzi domenica riga F
    Private Sub PrezziSett_7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar7_9.ValueChanged, HScrollBar7_8.ValueChanged, HScrollBar7_7.ValueChanged, HScrollBar7_6.ValueChanged, HScrollBar7_5.ValueChanged, HScrollBar7_4.ValueChanged, HScrollBar7_3.ValueChanged, HScrollBar7_2.ValueChanged, HScrollBar7_1.ValueChanged, HScrollBar7_0.ValueChanged

        If NoWrite = True Then Exit Sub

        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

        ' Offset 60 fills the top of each bank: HScrollBar7_9 gives 7262/7362 with FlagEvent 2 and
        ' 7462/7562 with FlagEvent 3. The four ranges 7193-7262, 7293-7362, 7393-7462 and
        ' 7493-7562 therefore never overlap.
        If Variabili.FlagEvent = 2 Then
            Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 60
            Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 60
        ElseIf Variabili.FlagEvent = 3 Then
            Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 60
            Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 60
        End If
        ' Same write as in every other group, with the bar's Value converted to Long.
        Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
    End Sub


    ''' <summary>
    ''' Only the Enter key triggers validation and a write; every other key is left for the TextBox
    ''' to handle as usual. The address for a box is computed exactly as for the scroll bar with the
    ''' same two digits in its name.
    ''' </summary>
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1_0.KeyPress, TextBox1_1.KeyPress, TextBox1_2.KeyPress, TextBox1_3.KeyPress, TextBox1_4.KeyPress, TextBox1_5.KeyPress, TextBox1_6.KeyPress, TextBox1_7.KeyPress, TextBox2_9.KeyPress, TextBox1_8.KeyPress, TextBox1_9.KeyPress, TextBox2_0.KeyPress, TextBox2_1.KeyPress, TextBox2_2.KeyPress, TextBox2_3.KeyPress, TextBox2_4.KeyPress, TextBox2_5.KeyPress, TextBox2_6.KeyPress, TextBox2_7.KeyPress, TextBox2_8.KeyPress, TextBox3_9.KeyPress, TextBox3_8.KeyPress, TextBox3_7.KeyPress, TextBox3_6.KeyPress, TextBox3_5.KeyPress, TextBox3_4.KeyPress, TextBox3_3.KeyPress, TextBox3_2.KeyPress, TextBox3_1.KeyPress, TextBox3_0.KeyPress, TextBox4_9.KeyPress, TextBox4_8.KeyPress, TextBox4_7.KeyPress, TextBox4_6.KeyPress, TextBox4_5.KeyPress, TextBox4_4.KeyPress, TextBox4_3.KeyPress, TextBox4_2.KeyPress, TextBox4_1.KeyPress, TextBox4_0.KeyPress, TextBox5_9.KeyPress, TextBox5_8.KeyPress, TextBox5_7.KeyPress, TextBox5_6.KeyPress, TextBox5_5.KeyPress, TextBox5_4.KeyPress, TextBox5_3.KeyPress, TextBox5_2.KeyPress, TextBox5_1.KeyPress, TextBox5_0.KeyPress, TextBox6_9.KeyPress, TextBox6_8.KeyPress, TextBox6_7.KeyPress, TextBox6_6.KeyPress, TextBox6_5.KeyPress, TextBox6_4.KeyPress, TextBox6_3.KeyPress, TextBox6_2.KeyPress, TextBox6_1.KeyPress, TextBox6_0.KeyPress, TextBox7_9.KeyPress, TextBox7_8.KeyPress, TextBox7_7.KeyPress, TextBox7_6.KeyPress, TextBox7_5.KeyPress, TextBox7_4.KeyPress, TextBox7_3.KeyPress, TextBox7_2.KeyPress, TextBox7_1.KeyPress, TextBox7_0.KeyPress

        ' With NoWrite set, even Enter neither validates nor writes.
        If NoWrite = True Then Exit Sub

        Dim wCar As Integer, indice As Integer, i As Integer
        Dim letto As String
        Dim wChar As String

        ' Asc returns the character code of the key, and 13 is the carriage return sent by Enter.
        wCar = Asc(e.KeyChar)

        If wCar = 13 Then
            ' Checking one character at a time rejects signs, spaces and decimal points that
            ' IsNumeric would accept in a whole string such as "-5" or " 5". An empty box skips
            ' the loop and is caught by the length test below.
            For i = 1 To Len(sender.text)
                letto = Mid(sender.text, i, 1)
                If IsNumeric(letto) = False Then
                    ' On rejection the box turns red and gets back the text saved in Tag at
                    ' GotFocus. It returns to white only after the modal MsgBox is dismissed, and
                    ' no write happens.
                    sender.backcolor = Color.Red
                    sender.text = sender.tag
                    MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                    sender.backcolor = Color.White
                    Exit Sub
                End If
            Next

            ' OrElse keeps CInt from running on an empty string. Together with the digit loop this
            ' limits accepted values to 0-50, so "51" is restored while "050" passes as 50.
            If Len(sender.text) = 0 OrElse CInt(sender.text) > 50 Then
                sender.backcolor = Color.Red
                sender.text = sender.tag
                MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                sender.backcolor = Color.White
                Exit Sub
            End If
            Variabili.Nome = sender.Name
            ' Valore takes the raw text, which CLng turns into a number in the WriteControl call.
            Variabili.Valore = sender.text
            Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))

            ' wChar is the single character just before the underscore, the group digit. For
            ' TextBox4_2 the underscore is at position 9, so Mid(name, 8, 1) gives "4" and Indice
            ' is "2".
            wChar = Mid(CStr(Variabili.Nome), InStr(CStr(Variabili.Nome), "_", CompareMethod.Text) - 1, 1)

            ' GreenYellow marks an accepted entry until the box is validated or gets focus again,
            ' both of which set it back to white.
            sender.backcolor = Color.GreenYellow

            If Variabili.FlagEvent = 2 Then
                ' wChar is a String matched against Integer cases, so the match relies on implicit
                ' conversion. Each case adds ten per group, so TextBox4_2 with FlagEvent 2 writes
                ' 7225 and 7325, the same pair as HScrollBar4_2.
                Select Case wChar
                    Case 1
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice)
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice)
                    Case 2
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 10
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 10
                    Case 3
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 20
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 20
                    Case 4
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 30
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 30
                    Case 5
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 40
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 40
                    Case 6
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 50
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 50
                    Case 7
                        Variabili.NAdd = 7193 + CInt(Variabili.Indice) + 60
                        Variabili.NAddR = 7293 + CInt(Variabili.Indice) + 60
                End Select
            ElseIf Variabili.FlagEvent = 3 Then
                ' FlagEvent 3 uses the 7393/7493 bank, so TextBox4_2 gives 7425 and 7525.
                Select Case wChar
                    Case 1
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice)
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice)
                    Case 2
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 10
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 10
                    Case 3
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 20
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 20
                    Case 4
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 30
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 30
                    Case 5
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 40
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 40
                    Case 6
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 50
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 50
                    Case 7
                        Variabili.NAdd = 7393 + CInt(Variabili.Indice) + 60
                        Variabili.NAddR = 7493 + CInt(Variabili.Indice) + 60
                End Select
            End If
            ' Only reached after both checks pass, so the value sent is always an integer from 0
            ' to 50.
            Call WriteControl(Variabili.NAdd, Variabili.NAddR, CLng(Variabili.Valore))
        End If
    End Sub

    ''' <summary>
    ''' On leaving a box, the text goes back to the value saved in Tag by GotFocus and the colour
    ''' returns to white. KeyPress never updates Tag, so after validation the box shows its
    ''' focus-time text whether or not Enter sent a new value.
    ''' </summary>
    Private Sub TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1_0.Validated, TextBox1_1.Validated, TextBox1_2.Validated, TextBox1_3.Validated, TextBox1_4.Validated, TextBox1_5.Validated, TextBox1_6.Validated, TextBox1_7.Validated, TextBox2_9.Validated, TextBox1_8.Validated, TextBox1_9.Validated, TextBox2_0.Validated, TextBox2_1.Validated, TextBox2_2.Validated, TextBox2_3.Validated, TextBox2_4.Validated, TextBox2_5.Validated, TextBox2_6.Validated, TextBox2_7.Validated, TextBox2_8.Validated, TextBox3_9.Validated, TextBox3_8.Validated, TextBox3_7.Validated, TextBox3_6.Validated, TextBox3_5.Validated, TextBox3_4.Validated, TextBox3_3.Validated, TextBox3_2.Validated, TextBox3_1.Validated, TextBox3_0.Validated, TextBox4_9.Validated, TextBox4_8.Validated, TextBox4_7.Validated, TextBox4_6.Validated, TextBox4_5.Validated, TextBox4_4.Validated, TextBox4_3.Validated, TextBox4_2.Validated, TextBox4_1.Validated, TextBox4_0.Validated, TextBox5_9.Validated, TextBox5_8.Validated, TextBox5_7.Validated, TextBox5_6.Validated, TextBox5_5.Validated, TextBox5_4.Validated, TextBox5_3.Validated, TextBox5_2.Validated, TextBox5_1.Validated, TextBox5_0.Validated, TextBox6_9.Validated, TextBox6_8.Validated, TextBox6_7.Validated, TextBox6_6.Validated, TextBox6_5.Validated, TextBox6_4.Validated, TextBox6_3.Validated, TextBox6_2.Validated, TextBox6_1.Validated, TextBox6_0.Validated, TextBox7_9.Validated, TextBox7_8.Validated, TextBox7_7.Validated, TextBox7_6.Validated, TextBox7_5.Validated, TextBox7_4.Validated, TextBox7_3.Validated, TextBox7_2.Validated, TextBox7_1.Validated, TextBox7_0.Validated
        sender.text = sender.tag
        sender.backcolor = Color.White
    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1_0.GotFocus, TextBox1_1.GotFocus, TextBox1_2.GotFocus, TextBox1_3.GotFocus, TextBox1_4.GotFocus, TextBox1_5.GotFocus, TextBox1_6.GotFocus, TextBox1_7.GotFocus, TextBox2_9.GotFocus, TextBox1_8.GotFocus, TextBox1_9.GotFocus, TextBox2_0.GotFocus, TextBox2_1.GotFocus, TextBox2_2.GotFocus, TextBox2_3.GotFocus, TextBox2_4.GotFocus, TextBox2_5.GotFocus, TextBox2_6.GotFocus, TextBox2_7.GotFocus, TextBox2_8.GotFocus, TextBox3_9.GotFocus, TextBox3_8.GotFocus, TextBox3_7.GotFocus, TextBox3_6.GotFocus, TextBox3_5.GotFocus, TextBox3_4.GotFocus, TextBox3_3.GotFocus, TextBox3_2.GotFocus, TextBox3_1.GotFocus, TextBox3_0.GotFocus, TextBox4_9.GotFocus, TextBox4_8.GotFocus, TextBox4_7.GotFocus, TextBox4_6.GotFocus, TextBox4_5.GotFocus, TextBox4_4.GotFocus, TextBox4_3.GotFocus, TextBox4_2.GotFocus, TextBox4_1.GotFocus, TextBox4_0.GotFocus, TextBox5_9.GotFocus, TextBox5_8.GotFocus, TextBox5_7.GotFocus, TextBox5_6.GotFocus, TextBox5_5.GotFocus, TextBox5_4.GotFocus, TextBox5_3.GotFocus, TextBox5_2.GotFocus, TextBox5_1.GotFocus, TextBox5_0.GotFocus, TextBox6_9.GotFocus, TextBox6_8.GotFocus, TextBox6_7.GotFocus, TextBox6_6.GotFocus, TextBox6_5.GotFocus, TextBox6_4.GotFocus, TextBox6_3.GotFocus, TextBox6_2.GotFocus, TextBox6_1.GotFocus, TextBox6_0.GotFocus, TextBox7_9.GotFocus, TextBox7_8.GotFocus, TextBox7_7.GotFocus, TextBox7_6.GotFocus, TextBox7_5.GotFocus, TextBox7_4.GotFocus, TextBox7_3.GotFocus, TextBox7_2.GotFocus, TextBox7_1.GotFocus, TextBox7_0.GotFocus
        ' Tag keeps the text as it was on entry, which both a rejected Enter and Validated
        ' restore.
        sender.tag = sender.text
        sender.backcolor = Color.White
    End Sub

End Class
