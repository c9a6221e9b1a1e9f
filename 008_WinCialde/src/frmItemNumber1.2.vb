' Shows and edits 60 numeric parameters at consecutive addresses 8107 to 8166, with one scrollbar
' and one value label per address, numbered 1 to 60. On load the scrollbars are disabled, and a
' one-shot timer requests all 60 addresses with Seriale.Ondat. Incoming address/value pairs arrive
' as the text of Slabel0 and Slabel1, whose change handler copies each value into the matching
' label and scrollbar and re-enables the scrollbars after 60 such changes. After that, moving a
' scrollbar sends its value to its address through WriteControl, and the shared NoWrite flag stops
' the handler's own scrollbar updates from being sent back. Closing the form calls Seriale.Offdat
' for the same 60 addresses.
Partial Public Class frmItemNumber1
    Inherits System.Windows.Forms.Form

    Private Sub frmItemNumber1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The scrollbars stay disabled until LabelA_TextChanged has counted 60 incoming values, so
        ' the user cannot move one before it shows a value read back.
        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.Contains("HScrollBar1") Then
                ctrl.Enabled = False
            End If
        Next
        ' The parameter requests are made in Timer1_Tick instead of here, so they start only once
        ' the Load handler has returned and the timer fires.
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        ' NumForm gives this form's row in Matrice: column 1 is the caption and column 2 is the
        ' prefix for the numbered captions.
        Dim NumFrm As Byte = NumForm(Me)
        Dim ctrl As Control
        Me.Text = Matrice(NumFrm, 1)
        For Each ctrl In GroupBox1.Controls
            ' Chars(5) is the sixth character, so this matches names like "Label1_12" but not
            ' "Label2_…", "HScrollBar1_…" or "Slabel0", whose sixth characters are "2", "l" and
            ' "l". Substring(7) skips "Label1_", so "Label1_12" gets the prefix, a space and "12".
            If ctrl.Name.Chars(5) = "1" Then
                ctrl.Text = Matrice(NumFrm, 2) & " " & ctrl.Name.Substring(7)
            End If
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        ' Offdat is called for the same 60 addresses, 8107 through 8166, that Timer1_Tick
        ' requested with Ondat.
        For i = 0 To 59
            Seriale.Offdat(8107 + i)
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Both Slabel0 and Slabel1 are wired here; if the label that raised the event is disabled,
        ' nothing is updated or counted.
        If sender.Enabled = False Then Exit Sub
        ' NoWrite makes ItemNumber_ValueChanged return at once while this handler sets scrollbar
        ' values, so displaying a received value does not call WriteControl with it.
        NoWrite = True
        ' Slabel0 holds the parameter address and Slabel1 its value; Val reads the leading number
        ' of each text and gives 0 when there is none.
        Dim PostoVar As Long = Val(Slabel0.Text)
        Dim Valore As Long = Val(Slabel1.Text)
        Select Case PostoVar
            Case 8107 To 8166
                ' Values above 254 leave the label and scrollbar unchanged, but the event is still
                ' counted below.
                If Valore > 254 Then Exit Select
                ' The offset from 8107 picks the controls numbered offset + 1: address 8110 gives
                ' offset 3, so Label2_4 and HScrollBar1_4 are set. This mapping must stay the
                ' inverse of the one in ItemNumber_ValueChanged.
                Select Case CByte(PostoVar - 8107)
                    Case 0
                        Label2_1.Text = Valore
                        HScrollBar1_1.Value = Valore
                    Case 1
                        Label2_2.Text = Valore
                        HScrollBar1_2.Value = Valore
                    Case 2
                        Label2_3.Text = Valore
                        HScrollBar1_3.Value = Valore
                    Case 3
                        Label2_4.Text = Valore
                        HScrollBar1_4.Value = Valore
                    Case 4
                        Label2_5.Text = Valore
                        HScrollBar1_5.Value = Valore
                    Case 5
                        Label2_6.Text = Valore
                        HScrollBar1_6.Value = Valore
                    Case 6
                        Label2_7.Text = Valore
                        HScrollBar1_7.Value = Valore
                    Case 7
                        Label2_8.Text = Valore
                        HScrollBar1_8.Value = Valore
                    Case 8
                        Label2_9.Text = Valore
                        HScrollBar1_9.Value = Valore
                    Case 9
                        Label2_10.Text = Valore
                        HScrollBar1_10.Value = Valore
                    Case 10
                        Label2_11.Text = Valore
                        HScrollBar1_11.Value = Valore
                    Case 11
                        Label2_12.Text = Valore
                        HScrollBar1_12.Value = Valore
                    Case 12
                        Label2_13.Text = Valore
                        HScrollBar1_13.Value = Valore
                    Case 13
                        Label2_14.Text = Valore
                        HScrollBar1_14.Value = Valore
                    Case 14
                        Label2_15.Text = Valore
                        HScrollBar1_15.Value = Valore
                    Case 15
                        Label2_16.Text = Valore
                        HScrollBar1_16.Value = Valore
                    Case 16
                        Label2_17.Text = Valore
                        HScrollBar1_17.Value = Valore
                    Case 17
                        Label2_18.Text = Valore
                        HScrollBar1_18.Value = Valore
                    Case 18
                        Label2_19.Text = Valore
                        HScrollBar1_19.Value = Valore
                    Case 19
                        Label2_20.Text = Valore
                        HScrollBar1_20.Value = Valore
                    Case 20
                        Label2_21.Text = Valore
                        HScrollBar1_21.Value = Valore
                    Case 21
                        Label2_22.Text = Valore
                        HScrollBar1_22.Value = Valore
                    Case 22
                        Label2_23.Text = Valore
                        HScrollBar1_23.Value = Valore
                    Case 23
                        Label2_24.Text = Valore
                        HScrollBar1_24.Value = Valore
                    Case 24
                        Label2_25.Text = Valore
                        HScrollBar1_25.Value = Valore
                    Case 25
                        Label2_26.Text = Valore
                        HScrollBar1_26.Value = Valore
                    Case 26
                        Label2_27.Text = Valore
                        HScrollBar1_27.Value = Valore
                    Case 27
                        Label2_28.Text = Valore
                        HScrollBar1_28.Value = Valore
                    Case 28
                        Label2_29.Text = Valore
                        HScrollBar1_29.Value = Valore
                    Case 29
                        Label2_30.Text = Valore
                        HScrollBar1_30.Value = Valore
                    Case 30
                        Label2_31.Text = Valore
                        HScrollBar1_31.Value = Valore
                    Case 31
                        Label2_32.Text = Valore
                        HScrollBar1_32.Value = Valore
                    Case 32
                        Label2_33.Text = Valore
                        HScrollBar1_33.Value = Valore
                    Case 33
                        Label2_34.Text = Valore
                        HScrollBar1_34.Value = Valore
                    Case 34
                        Label2_35.Text = Valore
                        HScrollBar1_35.Value = Valore
                    Case 35
                        Label2_36.Text = Valore
                        HScrollBar1_36.Value = Valore
                    Case 36
                        Label2_37.Text = Valore
                        HScrollBar1_37.Value = Valore
                    Case 37
                        Label2_38.Text = Valore
                        HScrollBar1_38.Value = Valore
                    Case 38
                        Label2_39.Text = Valore
                        HScrollBar1_39.Value = Valore
                    Case 39
                        Label2_40.Text = Valore
                        HScrollBar1_40.Value = Valore
                    Case 40
                        Label2_41.Text = Valore
                        HScrollBar1_41.Value = Valore
                    Case 41
                        Label2_42.Text = Valore
                        HScrollBar1_42.Value = Valore
                    Case 42
                        Label2_43.Text = Valore
                        HScrollBar1_43.Value = Valore
                    Case 43
                        Label2_44.Text = Valore
                        HScrollBar1_44.Value = Valore
                    Case 44
                        Label2_45.Text = Valore
                        HScrollBar1_45.Value = Valore
                    Case 45
                        Label2_46.Text = Valore
                        HScrollBar1_46.Value = Valore
                    Case 46
                        Label2_47.Text = Valore
                        HScrollBar1_47.Value = Valore
                    Case 47
                        Label2_48.Text = Valore
                        HScrollBar1_48.Value = Valore
                    Case 48
                        Label2_49.Text = Valore
                        HScrollBar1_49.Value = Valore
                    Case 49
                        Label2_50.Text = Valore
                        HScrollBar1_50.Value = Valore
                    Case 50
                        Label2_51.Text = Valore
                        HScrollBar1_51.Value = Valore
                    Case 51
                        Label2_52.Text = Valore
                        HScrollBar1_52.Value = Valore
                    Case 52
                        Label2_53.Text = Valore
                        HScrollBar1_53.Value = Valore
                    Case 53
                        Label2_54.Text = Valore
                        HScrollBar1_54.Value = Valore
                    Case 54
                        Label2_55.Text = Valore
                        HScrollBar1_55.Value = Valore
                    Case 55
                        Label2_56.Text = Valore
                        HScrollBar1_56.Value = Valore
                    Case 56
                        Label2_57.Text = Valore
                        HScrollBar1_57.Value = Valore
                    Case 57
                        Label2_58.Text = Valore
                        HScrollBar1_58.Value = Valore
                    Case 58
                        Label2_59.Text = Valore
                        HScrollBar1_59.Value = Valore
                    Case 59
                        Label2_60.Text = Valore
                        HScrollBar1_60.Value = Valore

                End Select
            Case Else
        End Select
        ' The counter goes up on every change of either label that gets past the enabled check,
        ' whatever the address or value, and it is never reset here.
        contatore = contatore + 1
        ' The check is for exactly 60, so the scrollbars are re-enabled once, on the sixtieth
        ' counted change. Later changes still update the display but do not repeat this loop.
        If contatore = 60 Then
            For Each ctrl In GroupBox1.Controls
                If ctrl.Name.Contains("HScrollBar1") Then
                    ctrl.Enabled = True
                End If
            Next
        End If
        ' NoWrite is cleared only here, so any exception in the assignments above would leave
        ' scrollbar writes blocked.
        NoWrite = False

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' Disabling the timer first makes this a one-shot event, so the 60 requests are sent only
        ' once per load.
        Timer1.Enabled = False
        For i = 0 To 59               'numero dei parametri da leggere
            Seriale.Ondat(8107 + i)        'richiesta di un parametro
        Next
    End Sub

    Private Sub ItemNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1_1.ValueChanged, _
        HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged, _
        HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_11.ValueChanged, _
        HScrollBar1_12.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_15.ValueChanged, HScrollBar1_16.ValueChanged, _
        HScrollBar1_17.ValueChanged, HScrollBar1_18.ValueChanged, HScrollBar1_19.ValueChanged, HScrollBar1_20.ValueChanged, HScrollBar1_21.ValueChanged, _
        HScrollBar1_22.ValueChanged, HScrollBar1_23.ValueChanged, HScrollBar1_24.ValueChanged, HScrollBar1_25.ValueChanged, HScrollBar1_26.ValueChanged, _
        HScrollBar1_27.ValueChanged, HScrollBar1_28.ValueChanged, HScrollBar1_29.ValueChanged, HScrollBar1_30.ValueChanged, HScrollBar1_31.ValueChanged, _
        HScrollBar1_32.ValueChanged, HScrollBar1_33.ValueChanged, HScrollBar1_34.ValueChanged, HScrollBar1_35.ValueChanged, HScrollBar1_36.ValueChanged, _
        HScrollBar1_37.ValueChanged, HScrollBar1_38.ValueChanged, HScrollBar1_39.ValueChanged, HScrollBar1_40.ValueChanged, HScrollBar1_41.ValueChanged, _
        HScrollBar1_42.ValueChanged, HScrollBar1_43.ValueChanged, HScrollBar1_44.ValueChanged, HScrollBar1_45.ValueChanged, HScrollBar1_46.ValueChanged, _
        HScrollBar1_47.ValueChanged, HScrollBar1_48.ValueChanged, HScrollBar1_49.ValueChanged, HScrollBar1_50.ValueChanged, HScrollBar1_51.ValueChanged, _
        HScrollBar1_52.ValueChanged, HScrollBar1_53.ValueChanged, HScrollBar1_54.ValueChanged, HScrollBar1_55.ValueChanged, HScrollBar1_56.ValueChanged, _
        HScrollBar1_57.ValueChanged, HScrollBar1_58.ValueChanged, HScrollBar1_59.ValueChanged, HScrollBar1_60.ValueChanged

        ' True only while LabelA_TextChanged is updating controls; then the value came from the
        ' device and is not written back.
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        ' Indice is the text after the first underscore: for "HScrollBar1_12" the underscore is at
        ' position 12 of 14 characters, so Mid takes 2 characters from position 13, giving "12".
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' Scrollbar numbers start at 1, so HScrollBar1_12 maps to 8107 + 12 - 1 = 8118.
        ' LabelA_TextChanged maps 8118 back to offset 11 and to the same scrollbar.
        NAdd = 8107 + CInt(Indice) - 1
        ' The scrollbar's current value is sent to the derived address, with 0 as the middle
        ' argument on every call.
        WriteControl(NAdd, 0, Valore)
    End Sub

End Class
