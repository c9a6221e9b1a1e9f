' Handles the Enter key in a set of text boxes on this form, turning what was typed into values
' written at fixed numbered addresses. Each handler ignores every key but Enter, keeps its box
' light green while pumping messages, then prepares the text and sends it on. Longer text is cut
' into 16-character pieces over two or three neighbouring addresses, and numeric fields are
' checked first. The value goes to WriteDatiNOCNT when VarOpenFile is set or Variabili.Connect is
' False, and to Newdat otherwise. Red marks rejected input, and White is restored after a normal
' pass.
Partial Public Class frmGSM
    Inherits System.Windows.Forms.Form

#Region " KeyUp "

    ''' <summary>
    ''' Spreads up to 48 characters over addresses 10191, 10192 and 10193, 16 characters each, and
    ''' fills unused addresses with Completa("", 16).
    ''' </summary>
    Private Sub TextBox5_1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_1.KeyUp

        ' KeyValue 13 is Enter. Any other key jumps to uscita, so each key release also turns the
        ' box White and clears an earlier colour.
        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Z As String
        Dim Add As Long


        ' Runs 2001 passes of Application.DoEvents so the LightGreen colour is painted and stays
        ' visible for a moment. Other queued events, including more key events, can run inside
        ' this loop.
        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_1.BackColor = Color.LightGreen
        Next

        ' Trim drops the leading and trailing spaces, so they are not counted in the length tests
        ' below.
        X = Trim(TextBox5_1.Text)
        ' The three length ranges below do not overlap. Text over 48 characters matches none of
        ' them, so nothing is written and only the colour flashes.
        If Len(X) < 16 Then

            ' The = comparison binds tighter than Or, so this reads as VarOpenFile Or (Connect =
            ' False). Or evaluates both sides.
            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10191
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10192
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10193
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                ' This jump skips the later length tests. The Newdat branch has no jump, but X is
                ' not changed there, so the later tests still fail for short text.
                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Add = 10191
                    Y = Completa(X, 16)
                    Newdat(Add, Y)
                    Add = 10192
                    Y = Completa("", 16)
                    Newdat(Add, Y)
                    Add = 10193
                    Newdat(Add, Y)
                End If

            End If
        End If



        ' Example: a 20-character X gives its first 16 characters to 10191, the last 4 through
        ' Completa to 10192, and Completa("", 16) to 10193.
        If Len(X) >= 16 And Len(X) < 32 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10191
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                ' Mid uses 1-based positions, so position 17 is the character after the first 16.
                ' It returns only what is present, here 0 to 15 characters, and does not throw.
                X = Mid(X, 17, 16)
                Y = Completa(X, 16)
                Add = 10192
                WriteDatiNOCNT(Add, Y)
                Y = Completa("", 16)
                Add = 10193
                WriteDatiNOCNT(Add, Y)
                GoTo uscita
            Else
                ' X is replaced by its tail in this branch. That tail is under 16 characters, so
                ' the 32–48 test below cannot also match.
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10191
                    Newdat(Add, Y)
                    X = Mid(X, 17, 16)
                    Y = Completa(X, 16)
                    Add = 10192
                    Newdat(Add, Y)
                    Y = Completa("", 16)
                    Add = 10193
                    Newdat(Add, Y)
                End If

            End If
        End If
        ' Covers 32 to 48 characters, which is three full or partly full 16-character pieces.
        If Len(X) >= 32 And Len(X) <= 48 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10191
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                ' With at least 32 characters, Substring(16, 16) always has 16 characters to take,
                ' so it cannot go out of range.
                Z = X.Substring(16, 16)
                Y = Completa(Z, 16)
                Add = 10192
                WriteDatiNOCNT(Add, Y)
                ' At exactly 32 characters, Mid(X, 33, 16) returns an empty string, and
                ' Completa("", 16) is what reaches 10193.
                Z = Mid(X, 33, 16)
                Y = Completa(Z, 16)
                Add = 10193
                WriteDatiNOCNT(Add, Y)
                GoTo uscita

            Else
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10191
                    Newdat(Add, Y)
                    ' Here the middle piece goes to Newdat straight from Mid. With 32 or more
                    ' characters, that piece is always exactly 16 characters long.
                    Y = Mid(X, 17, 16)
                    Add = 10192
                    Newdat(Add, Y)
                    X = Mid(X, 33, 16)
                    Y = Completa(X, 16)
                    Add = 10193
                    Newdat(Add, Y)
                End If

            End If
        End If
' Every path of this handler ends here, including keys other than Enter.
uscita:
        TextBox5_1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Writes one value at address 10221, taken from the trimmed text through Completa(X, 16).
    ''' </summary>
    Private Sub TextBox5_2_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_2.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Add As Long

        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_2.BackColor = Color.LightGreen
        Next

        ' Testo is state shared outside this method. It is cleared before each use, so an Enter
        ' with no WriteDatiNOCNT branch leaves it empty.
        Testo = ""

        X = Trim(TextBox5_2.Text)
        Dim quindici As String = Completa(X, 16)
        Add = 10221
        If VarOpenFile Or Variabili.Connect = False Then
            ' In this branch the value is not written directly. It is placed in Slabel1, and the
            ' address is then placed in Slabel0.
            Slabel0.Enabled = False
            Slabel1.Enabled = False
            Slabel0.Text = ""
            Testo = quindici
            ' Slabel1 gets the value before Slabel0 gets the address. By the time Slabel0 shows
            ' 10221, Slabel1 already holds the text. Slabel1 is left disabled.
            Slabel1.Text = Testo
            Slabel0.Enabled = True
            ' Add is a Long, so assigning it to Text turns it into the string "10221".
            Slabel0.Text = Add
        Else
            If Variabili.Connect = True Then
                Newdat(Add, quindici)

            End If

        End If

uscita:

        TextBox5_2.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Works like the TextBox5_1 handler, but uses addresses 10200, 10201 and 10202. It takes up to
    ''' 48 characters and writes nothing for longer text.
    ''' </summary>
    Private Sub TextBox1_1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1_1.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Z As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox1_1.BackColor = Color.LightGreen
        Next

        X = Trim(TextBox1_1.Text)
        ' Text under 16 characters goes whole to 10200. The two later addresses get Completa("",
        ' 16), so text from an earlier, longer entry does not stay there.
        If Len(X) < 16 Then

            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10200
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10201
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10202
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Add = 10200
                    Y = Completa(X, 16)
                    Newdat(Add, Y)
                    Add = 10201
                    Y = Completa("", 16)
                    Newdat(Add, Y)
                    Add = 10202
                    Newdat(Add, Y)
                End If

            End If
        End If



        ' Example: a 17-character X gives its first 16 characters to 10200, the single last
        ' character through Completa to 10201, and Completa("", 16) to 10202.
        If Len(X) >= 16 And Len(X) < 32 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10200
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                X = Mid(X, 17, 16)
                Y = Completa(X, 16)
                Add = 10201
                WriteDatiNOCNT(Add, Y)
                Y = Completa("", 16)
                Add = 10202
                WriteDatiNOCNT(Add, Y)
                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10200
                    Newdat(Add, Y)
                    ' After this line X is at most 15 characters long, so the 32–48 test below
                    ' cannot match in the Newdat branch.
                    X = Mid(X, 17, 16)
                    Y = Completa(X, 16)
                    Add = 10201
                    Newdat(Add, Y)
                    Y = Completa("", 16)
                    Add = 10202
                    Newdat(Add, Y)
                End If

            End If
        End If
        ' With 32 or more characters, Mid(X, 17, 16) is always a full 16 characters. Mid(X, 33,
        ' 16) holds the 0 to 16 characters left after that.
        If Len(X) >= 32 And Len(X) <= 48 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10200
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                Z = Mid(X, 17, 16)
                Y = Completa(Z, 16)
                Add = 10201
                WriteDatiNOCNT(Add, Y)
                Z = Mid(X, 33, 16)
                Y = Completa(Z, 16)
                Add = 10202
                WriteDatiNOCNT(Add, Y)
                GoTo uscita

            Else
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10200
                    Newdat(Add, Y)
                    ' The middle piece reaches Newdat straight from Mid, without Completa.
                    Y = Mid(X, 17, 16)
                    Add = 10201
                    Newdat(Add, Y)
                    X = Mid(X, 33, 16)
                    Y = Completa(X, 16)
                    Add = 10202
                    Newdat(Add, Y)
                End If

            End If
        End If
uscita:
        TextBox1_1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Reads a whole number from 0 to 59 and writes it at address 10209.
    ''' </summary>
    Private Sub TextBox2_2_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2_2.KeyUp
        If e.KeyValue <> 13 Then GoTo uscita
        ' Empty text jumps to Continua3, past the White reset, so nothing is written and the
        ' colour is left as it was.
        If TextBox2_2.Text = "" Then GoTo Continua3
        ' Non-numeric text is marked Red. The jump to Continua3 skips the White reset, so the Red
        ' stays until the next key release that is not Enter.
        If Not IsNumeric(TextBox2_2.Text) Then
            MsgBox("Insert only number", MsgBoxStyle.Critical)
            TextBox2_2.BackColor = Color.Red
            GoTo Continua3
        End If
        ' The text is converted to a number for this comparison. Values from 0 to 59 pass.
        If TextBox2_2.Text > 59 OrElse TextBox2_2.Text < 0 Then
            MsgBox(" Value out of range", MsgBoxStyle.Critical)
            TextBox2_2.BackColor = Color.Red
            GoTo Continua3
        End If

        Dim i As Integer
        Dim X As String
        Dim Add As Long

        For i = 0 To 2000
            Application.DoEvents()
            TextBox2_2.BackColor = Color.LightGreen
        Next
        ' Validation is finished at this point, so only numbers from 0 to 59 reach here.
        Add = 10209
        X = Trim(TextBox2_2.Text)
        If VarOpenFile Or Variabili.Connect = False Then
            ' Chr turns the number into the single character with that code. For example, "45"
            ' becomes the one character with code 45. A value such as 12.5 passes IsNumeric and is
            ' rounded when converted to Integer for Chr.
            X = Chr(X)
            WriteDatiNOCNT(Add, X)
            GoTo uscita
        Else
            If Variabili.Connect = True Then
                ' The Newdat branch sends the trimmed text itself, not the Chr character.
                Newdat(Add, X)

            Else


            End If

        End If

uscita:
        TextBox2_2.BackColor = Color.White
' This label is reached only by the rejection jumps above, and it skips the colour reset.
Continua3:

    End Sub

    ''' <summary>
    ''' Same flow as the TextBox2_2 handler, but the range is 0 to 24 and the address is 10210.
    ''' </summary>
    Private Sub TextBox2_1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2_1.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita

        If TextBox2_1.Text = "" Then GoTo Continua2
        If Not IsNumeric(TextBox2_1.Text) Then
            MsgBox("Insert only number", MsgBoxStyle.Critical)
            TextBox2_1.BackColor = Color.Red
            GoTo Continua2
        End If
        ' The Text string is converted to a number for both comparisons. For example, "24" passes
        ' and "25" is rejected.
        If TextBox2_1.Text > 24 OrElse TextBox2_1.Text < 0 Then
            MsgBox(" Value out of range", MsgBoxStyle.Critical)
            TextBox2_1.BackColor = Color.Red
            GoTo Continua2
        End If

        Dim i As Integer
        Dim X As String
        Dim Add As Long

        For i = 0 To 2000
            Application.DoEvents()
            TextBox2_1.BackColor = Color.LightGreen
        Next

        Add = 10210
        X = Trim(TextBox2_1.Text)


        If VarOpenFile Or Variabili.Connect = False Then
            ' As in the other numeric handlers, this branch writes one character whose code is the
            ' entered number. The Newdat branch below sends the text instead.
            X = Chr(X)
            WriteDatiNOCNT(Add, X)
            GoTo uscita
        Else
            If Variabili.Connect = True Then
                Newdat(Add, X)

            Else


            End If

        End If


uscita:
        TextBox2_1.BackColor = Color.White
' Reached only after a rejection or an empty box. The Red or current colour is kept.
Continua2:


    End Sub
    ''' <summary>
    ''' Spreads up to 32 characters over addresses 10217 and 10218. Anything past the 32nd character
    ''' is dropped.
    ''' </summary>
    Private Sub TextBox5_3_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_3.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_3.BackColor = Color.LightGreen
        Next

        X = Trim(TextBox5_3.Text)
        ' For short text, 10218 is filled with Completa("", 16). In the Newdat branch control
        ' falls through to the next test, which fails because X is unchanged.
        If Len(X) < 16 Then

            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10217
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10218
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)

                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Y = Completa(X, 16)
                    Add = 10217
                    Newdat(Add, Y)
                    Y = Completa("", 16)
                    Add = 10218
                    Newdat(Add, Y)
                Else


                End If

            End If

        End If




        ' Has no upper limit. Mid(X, 17, 16) below keeps only characters 17 to 32. For example, 40
        ' characters write 1–16 and 17–32, and 33–40 are lost.
        If Len(X) >= 16 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10217
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10218
                X = Mid(X, 17, 16)
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)

                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10217
                    Newdat(Add, Y)
                    X = Mid(X, 17, 16)
                    Y = Completa(X, 16)

                    Add = 10218
                    Newdat(Add, Y)
                Else

                End If

            End If


        End If
uscita:
        TextBox5_3.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Spreads up to 32 characters over addresses 10203 and 10204. Here the branch is chosen first
    ''' and the length second.
    ''' </summary>
    Private Sub TextBox5_5_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_5.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita

        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_5.BackColor = Color.LightGreen
        Next

        X = Trim(TextBox5_5.Text)
        If VarOpenFile Or Variabili.Connect = False Then

            ' The If/Else makes the two length cases exclusive, so no jump is needed to stop a
            ' second write.
            If Len(X) < 16 Then
                Y = Completa(X, 16)
                Add = 10203
                WriteDatiNOCNT(Add, Y)


                Y = Completa("", 16)
                Add = 10204
                WriteDatiNOCNT(Add, Y)


            Else
                If Len(X) >= 16 Then
                    Y = X.Substring(0, 16)
                    Add = 10203
                    WriteDatiNOCNT(Add, Y)


                    ' Only characters 17 to 32 reach 10204. Mid returns fewer when the text is
                    ' shorter, and Completa then works on that shorter piece.
                    X = Mid(X, 17, 16)
                    Y = Completa(X, 16)
                    Add = 10204
                    WriteDatiNOCNT(Add, Y)

                End If
            End If

        Else
            If Variabili.Connect = True Then
                ' Same split as the WriteDatiNOCNT branch above, but each piece goes to Newdat.
                If Len(X) < 16 Then
                    Y = Completa(X, 16)
                    Add = 10203
                    Newdat(Add, Y)

                    Y = Completa("", 16)
                    Add = 10204
                    Newdat(Add, Y)


                Else
                    If Len(X) >= 16 Then
                        Y = X.Substring(0, 16)
                        Add = 10203
                        Newdat(Add, Y)


                        X = Mid(X, 17, 16)
                        Y = Completa(X, 16)
                        Add = 10204
                        Newdat(Add, Y)

                    End If
                End If

            Else


            End If

        End If


uscita:

        TextBox5_5.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Same two-address split as TextBox5_5, but for addresses 10205 and 10206. Characters past the
    ''' 32nd are not written.
    ''' </summary>
    Private Sub TextBox5_4_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_4.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_4.BackColor = Color.LightGreen
        Next

        X = Trim(TextBox5_4.Text)
        If VarOpenFile Or Variabili.Connect = False Then

            ' Text under 16 characters goes to 10205. Completa("", 16) is written at 10206 so that
            ' address does not keep a tail from earlier text.
            If Len(X) < 16 Then
                Y = Completa(X, 16)
                Add = 10205
                WriteDatiNOCNT(Add, Y)


                Y = Completa("", 16)
                Add = 10206
                WriteDatiNOCNT(Add, Y)


            Else
                If Len(X) >= 16 Then
                    Y = X.Substring(0, 16)
                    Add = 10205
                    WriteDatiNOCNT(Add, Y)


                    ' Example: 25 characters put 1–16 in 10205 and 17–25, through Completa, in
                    ' 10206.
                    X = Mid(X, 17, 16)
                    Y = Completa(X, 16)
                    Add = 10206
                    WriteDatiNOCNT(Add, Y)

                End If
            End If

        Else
            ' Same split as the WriteDatiNOCNT branch above, sent through Newdat in the same
            ' address order.
            If Variabili.Connect = True Then
                If Len(X) < 16 Then
                    Y = Completa(X, 16)
                    Add = 10205
                    Newdat(Add, Y)

                    Y = Completa("", 16)
                    Add = 10206
                    Newdat(Add, Y)


                Else
                    If Len(X) >= 16 Then
                        Y = X.Substring(0, 16)
                        Add = 10205
                        Newdat(Add, Y)


                        X = Mid(X, 17, 16)
                        Y = Completa(X, 16)
                        Add = 10206
                        Newdat(Add, Y)

                    End If
                End If

            Else


            End If

        End If


uscita:
        TextBox5_4.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same three-address layout as TextBox5_1 and TextBox1_1, here at 10194, 10195 and 10196, for
    ''' up to 48 characters.
    ''' </summary>
    Private Sub TextBox1_2_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1_2.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Z As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox1_2.BackColor = Color.LightGreen
        Next

        X = Trim(TextBox1_2.Text)
        ' The first range covers an empty box too. Len("") is 0, so Completa("", 16) is written at
        ' all three addresses.
        If Len(X) < 16 Then

            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10194
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10195
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10196
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Add = 10194
                    Y = Completa(X, 16)
                    Newdat(Add, Y)
                    Add = 10195
                    Y = Completa("", 16)
                    Newdat(Add, Y)
                    Add = 10196
                    Y = Completa("", 16)
                    Newdat(Add, Y)
                Else


                End If

            End If
        End If



        ' Both branches write 10194, 10195 and 10196 in that order, and the last address gets
        ' Completa("", 16).
        If Len(X) >= 16 And Len(X) < 32 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10194
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10195
                X = Mid(X, 17, 16)
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10196
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
                GoTo uscita
            Else
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10194
                    Newdat(Add, Y)
                    ' Shortening X here keeps the following 32–48 test from matching after the
                    ' Newdat writes.
                    X = Mid(X, 17, 16)
                    Y = Completa(X, 16)
                    Add = 10195
                    Newdat(Add, Y)
                    Add = 10196
                    Y = Completa("", 16)
                    Newdat(Add, Y)


                Else


                End If

            End If
        End If
        ' Text longer than 48 characters falls outside every range, and none of the three
        ' addresses is written.
        If Len(X) >= 32 And Len(X) <= 48 Then


            If VarOpenFile Or Variabili.Connect = False Then
                Add = 10194
                Y = X.Substring(0, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10195
                Z = Mid(X, 17, 16)
                Y = Completa(Z, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10196
                ' Mid is used instead of Substring because the text may have fewer than 48
                ' characters. At exactly 32 characters this gives an empty piece.
                Z = Mid(X, 33, 16)
                Y = Completa(Z, 16)
                WriteDatiNOCNT(Add, Y)
                GoTo uscita

            Else
                If Variabili.Connect = True Then
                    Y = X.Substring(0, 16)
                    Add = 10194
                    Newdat(Add, Y)
                    ' The middle piece goes to Newdat without Completa. It is always 16 characters
                    ' long here, because Len(X) is at least 32.
                    Y = Mid(X, 17, 16)
                    Add = 10195
                    Newdat(Add, Y)
                    X = Mid(X, 33, 16)

                    Y = Completa(X, 16)
                    Add = 10196
                    Newdat(Add, Y)
                Else


                End If

            End If
        End If
uscita:
        TextBox1_2.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Two-address split at 10207 and 10208, following the same pattern as TextBox5_5 and
    ''' TextBox5_4.
    ''' </summary>
    Private Sub TextBox1_3_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1_3.KeyUp


        If e.KeyValue <> 13 Then GoTo uscita


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long

        For i = 0 To 2000
            Application.DoEvents()
            TextBox1_3.BackColor = Color.LightGreen
        Next


        X = Trim(TextBox1_3.Text)
        If VarOpenFile Or Variabili.Connect = False Then

            ' Text under 16 characters fills 10207 through Completa and clears 10208 with
            ' Completa("", 16).
            If Len(X) < 16 Then
                Add = 10207
                Y = Completa(X, 16)
                WriteDatiNOCNT(Add, Y)
                Add = 10208
                Y = Completa("", 16)
                WriteDatiNOCNT(Add, Y)
            Else
                If Len(X) >= 16 Then
                    Add = 10207
                    Y = X.Substring(0, 16)
                    WriteDatiNOCNT(Add, Y)

                    ' Characters from position 33 on are not written anywhere.
                    X = Mid(X, 17, 16)
                    Add = 10208
                    Y = Completa(X, 16)
                    WriteDatiNOCNT(Add, Y)
                End If

            End If

        Else
            If Variabili.Connect = True Then

                ' Same split as above, sent through Newdat.
                If Len(X) < 16 Then
                    Add = 10207
                    Y = Completa(X, 16)
                    Newdat(Add, Y)
                    Add = 10208
                    Y = Completa("", 16)
                    Newdat(Add, Y)
                Else
                    If Len(X) >= 16 Then
                        Add = 10207
                        Y = X.Substring(0, 16)
                        Newdat(Add, Y)

                        X = Mid(X, 17, 16)
                        Add = 10208
                        Y = Completa(X, 16)
                        Newdat(Add, Y)
                    End If

                End If

            Else


            End If

        End If
uscita:
        TextBox1_3.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Writes a numeric entry at address 10219 through Completa(X, 16). No range is checked, only
    ''' that the text is numeric.
    ''' </summary>
    Private Sub TextBox5_6_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_6.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita

        ' An empty box writes nothing. The jump to Continua also skips the White reset.
        If TextBox5_6.Text = "" Then GoTo Continua
        If Not IsNumeric(TextBox5_6.Text) Then
            MsgBox("Insert only number", MsgBoxStyle.Critical)
            TextBox5_6.BackColor = Color.Red
            GoTo Continua
        End If


        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_6.BackColor = Color.LightGreen
        Next

        ' The trimmed text is written as it is, not turned into a character as the 0–59 handlers
        ' do.
        If VarOpenFile Or Variabili.Connect = False Then
            Add = 10219
            X = Trim(TextBox5_6.Text)
            Y = Completa(X, 16)
            WriteDatiNOCNT(Add, Y)

        Else
            If Variabili.Connect = True Then
                Add = 10219
                X = Trim(TextBox5_6.Text)
                Y = Completa(X, 16)
                Newdat(Add, Y)


            Else


            End If

        End If

uscita:
        TextBox5_6.BackColor = Color.White
Continua:
    End Sub

    ''' <summary>
    ''' Same flow as TextBox5_6, with the value written at address 10220.
    ''' </summary>
    Private Sub TextBox4_1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4_1.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita

        ' Empty or non-numeric text skips the write and the colour reset, in the same way as
        ' TextBox5_6.
        If TextBox4_1.Text = "" Then GoTo Continua
        If Not IsNumeric(TextBox4_1.Text) Then
            MsgBox("Insert only number", MsgBoxStyle.Critical)
            TextBox4_1.BackColor = Color.Red
            GoTo Continua
        End If

        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long


        For i = 0 To 2000
            Application.DoEvents()
            TextBox4_1.BackColor = Color.LightGreen
        Next

        ' No range check is made, so any text that passes IsNumeric, including decimals or signs,
        ' goes to Completa unchanged.
        If VarOpenFile Or Variabili.Connect = False Then
            Add = 10220
            X = Trim(TextBox4_1.Text)
            Y = Completa(X, 16)
            WriteDatiNOCNT(Add, Y)

        Else
            If Variabili.Connect = True Then
                Add = 10220
                X = Trim(TextBox4_1.Text)
                Y = Completa(X, 16)
                Newdat(Add, Y)


            Else


            End If

        End If

uscita:

        TextBox4_1.BackColor = Color.White
Continua:


    End Sub


    ''' <summary>
    ''' Writes a numeric entry at address 10199 using a width of 8 instead of 16.
    ''' </summary>
    Private Sub TextBox5_7_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5_7.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita

        Dim i As Integer
        Dim X As String
        Dim Y As String
        Dim Add As Long

        ' The trimmed text is written back into the box, so surrounding spaces are removed from
        ' what the user sees as well.
        TextBox5_7.Text = Trim(TextBox5_7.Text)
        ' Unlike the other numeric handlers, an empty box is not skipped. Continua1 leads into the
        ' normal write, so Completa("", 8) is sent and the address is cleared.
        If TextBox5_7.Text = "" Then GoTo Continua1
        If Not IsNumeric(TextBox5_7.Text) Then
            MsgBox("Insert only number", MsgBoxStyle.Critical)
            TextBox5_7.BackColor = Color.Red
            ' Non-numeric text jumps to Continua, past the White reset, so the box stays Red.
            GoTo Continua
        End If
Continua1:


        For i = 0 To 2000
            Application.DoEvents()
            TextBox5_7.BackColor = Color.LightGreen
        Next


        ' X is read again from the already trimmed text. The trim above means this Trim changes
        ' nothing further.
        If VarOpenFile Or Variabili.Connect = False Then
            Add = 10199
            X = Trim(TextBox5_7.Text)
            Y = Completa(X, 8)
            WriteDatiNOCNT(Add, Y)

        Else
            If Variabili.Connect = True Then
                Add = 10199
                X = Trim(TextBox5_7.Text)
                Y = Completa(X, 8)
                Newdat(Add, Y)


            Else


            End If

        End If

uscita:
        TextBox5_7.BackColor = Color.White
Continua:
    End Sub

    ''' <summary>
    ''' Same checks as TextBox2_2, for 0 to 59, but the result is written at address 10213.
    ''' </summary>
    Private Sub TextBox3_2_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3_2.KeyUp

        If e.KeyValue <> 13 Then GoTo uscita

        If TextBox3_2.Text = "" Then GoTo Continua
        If Not IsNumeric(TextBox3_2.Text) Then
            MsgBox("Insert only number", MsgBoxStyle.Critical)
            TextBox3_2.BackColor = Color.Red
            GoTo Continua
        End If
        ' The string is converted to a number for both comparisons. For example, "60" and "-1" are
        ' rejected, while "0" and "59" pass.
        If TextBox3_2.Text > 59 OrElse TextBox3_2.Text < 0 Then
            MsgBox(" Value out of range", MsgBoxStyle.Critical)
            TextBox3_2.BackColor = Color.Red
            GoTo Continua
        End If

        Dim i As Integer
        Dim X As String
        Dim Add As Long

        For i = 0 To 2000
            Application.DoEvents()
            TextBox3_2.BackColor = Color.LightGreen
        Next
        Add = 10213
        X = Trim(TextBox3_2.Text)
        If VarOpenFile Or Variabili.Connect = False Then
            ' In this branch the number is turned into the single character with that code before
            ' being written. The Newdat branch sends the trimmed text.
            X = Chr(X)
            WriteDatiNOCNT(Add, X)
            GoTo uscita
        Else
            If Variabili.Connect = True Then
                Newdat(Add, X)

            Else


            End If

        End If
uscita:

        TextBox3_2.BackColor = Color.White
' Reached only when the box is empty or the input is rejected. It skips the White reset, so a Red
' mark stays visible.
Continua:

    End Sub

#End Region

End Class
