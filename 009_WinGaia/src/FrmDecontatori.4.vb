Partial Public Class FrmDecontatori
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Validates and writes device values from two text boxes, and switches bits from two radio
    ''' buttons, passing each to WriteControl with an address pair. On Enter, a box's text is
    ''' checked as a number, range-checked by the digit before its underscore, coloured green and
    ''' written to address 238 or 246. Each radio button sets or clears one bit in the form-level
    ''' tem, and the whole of tem is written to &amp;HDE. Both handlers do nothing while Nowrite is
    ''' true.
    ''' </summary>
    Private d As Integer

    Private Sub Grani_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2_7.KeyPress, TextBox1_7.KeyPress
        If Not Nowrite Then


            Dim n As String
            Dim jj As Integer

            jj = Asc(e.KeyChar)

            ' Only Enter (13) checks and writes the value; other keys pass through unchanged.
            If jj = 13 Then

                Valore = sender.Text
                ' Val reads only a period as the decimal separator.
                Valore = Valore.Replace(",", ".")

                If Not IsNumeric(Valore) Then

                    sender.backcolor = System.Drawing.Color.Red
                    ' Tag holds the value restored on invalid entry.
                    sender.text = sender.Tag
                    sender.Select(0, sender.Text.Length)
                    ' MsgBox is modal, so the box stays red while the message shows and turns
                    ' white only after the message is closed.
                    MsgBox("Error Value out of Range", MsgBoxStyle.Critical)

                    sender.backcolor = System.Drawing.Color.White
                    Exit Sub
                Else
                    ' After IsNumeric passes, Val turns the period-separated text into a number,
                    ' so "12.5" gives 12.5.
                    Valore = Val(Valore)

                End If

                Nome = sender.Name
                ' Takes the text after the underscore, so "TextBox1_7" gives "7".
                Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

                ' Character before the underscore: "TextBox1_7" gives "1", which selects the limit
                ' and register.
                n = Mid(Nome, InStr(Nome, "_", CompareMethod.Text) - 1, 1)

                ' Box 1 accepts up to 999999, box 2 up to 65535.
                If n = 1 Then
                    If CDbl(sender.text) > 999999 Then
                        sender.backcolor = System.Drawing.Color.Red
                        sender.text = sender.tag
                        MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                        sender.backcolor = System.Drawing.Color.White
                        Exit Sub
                    End If
                Else
                    If CDbl(sender.text) > 65535 Then
                        sender.backcolor = System.Drawing.Color.Red
                        sender.text = sender.tag
                        MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                        sender.backcolor = System.Drawing.Color.White
                        Exit Sub
                    End If
                End If

                ' Green marks a value that passed both checks and is about to be written.
                sender.backcolor = System.Drawing.Color.GreenYellow

                Select Case n
                    Case 1
                        NAdd = 238
                        NAddR = 0
                    Case 2
                        NAdd = 246
                        NAddR = 0
                End Select


                WriteControl(NAdd, NAddR, Valore)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Inserts a comma before the last digit: "125" gives "12,5", "5" gives "0,5".
    ''' </summary>
    Function OneDec(ByVal valore) As String

        Dim appoggio As String
        Dim risultato As String


        appoggio = valore
        If appoggio.Length = 1 Then
            Return "0," & appoggio
        Else
            ' "1250" gives "125" & "," & "0", that is "125,0". An empty string gives Substring a
            ' length of -1, which throws.
            risultato = appoggio.Substring(0, appoggio.Length - 1) & "," & appoggio.Substring(appoggio.Length - 1)
            Return risultato
        End If

    End Function

    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged

        If Not Nowrite Then

            Dim scelta As Boolean

            scelta = sender.checked


            ' Characters after "RadioButton": RadioButton1 switches bit &H4, RadioButton2 switches
            ' bit &H2.
            Select Case Val(sender.name.substring(11))
                Case 2
                    If scelta Then
                        ' Or sets only bit &H2 and And Not clears only that bit, so the other bits
                        ' of tem keep their state.
                        tem = tem Or &H2L
                    Else
                        tem = tem And Not &H2L
                    End If

                Case 1
                    If scelta Then
                        tem = tem Or &H4L
                    Else
                        tem = tem And Not &H4L
                    End If
            End Select

            ' The full tem is written, so one write carries the current state of both radio-button
            ' bits.
            NAdd = &HDE
            NAddR = 0
            WriteControl(NAdd, NAddR, tem)

        End If


    End Sub
End Class
