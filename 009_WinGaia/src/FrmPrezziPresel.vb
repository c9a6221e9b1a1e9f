''' <summary>
''' Shows twelve preset values, each as a text box and scroll bar pair inside GroupBox1, and sends
''' the user's changes back. On load the group and the close box are disabled, and a one-shot timer
''' passes addresses 3434 to 3445 to Seriale.Ondat; closing the form passes the same addresses to
''' Seriale.Offdat. Incoming data arrives as an address in Slabel0 and a value in Slabel1, and
''' LabelA_TextChanged copies it into the matching pair. Once twelve in-range updates have been
''' counted, the group and close box are re-enabled. A scroll bar change writes its value through
''' WriteControl unless the Nowrite flag shows the change came from incoming data.
''' </summary>
Public Class FrmPrezziPresel

#Region " Variabili Locali"

    ''' <summary>
    ''' True only while LabelA_TextChanged applies an incoming value, so PrezziPresel_ValueChanged
    ''' skips writing it back.
    ''' </summary>
    Dim Nowrite As Boolean

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer

        ' Disabling the timer first makes the tick run only once.
        Timer1.Enabled = False
        For i = 0 To 11
            Seriale.Ondat(3434 + i)
        Next
    End Sub

    Private Sub FrmPrezziPresel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer

        For i = 0 To 11
            Seriale.Offdat(3434 + i)
        Next
    End Sub

    Private Sub FrmPrezziPresel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        modifyHscroll(Me)
        ' GroupBox1 and the close box stay locked until LabelA_TextChanged has counted twelve
        ' updates.
        GroupBox1.Enabled = False
        ControlBox = False
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub
#End Region

#Region " Language/Messaggi "

    Public Sub InitMessaggi()
        Dim stmp As String
        Dim cntrl As Object
        AggiornaLabel(Me)
        ' Appends the index to Label1 through Label12 in GroupBox1; for example, Label3 with text
        ' "Price" becomes "Price 3". Calling this again would append the index a second time.
        For i = 1 To 12
            stmp = "Label" & CStr(i)
            For Each cntrl In GroupBox1.Controls
                If TypeOf (cntrl) Is Label And cntrl.name = stmp Then
                    cntrl.Text = cntrl.Text + " " + CStr(i)
                End If
            Next
        Next

    End Sub

#End Region

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Static, so the count carries over between events. It counts in-range updates, not
        ' distinct addresses, so twelve updates to the same address also reach twelve.
        Static nr As Byte
        Dim el As Byte
        Dim nad, vala As Long

        ' Both labels share this handler, and an event from a disabled label is ignored.
        If sender.Enabled = False Then Exit Sub

        Nowrite = True
        nad = Val(Slabel0.Text)
        vala = Val(Slabel1.Text)
        ' Addresses outside 3434 to 3445 change nothing, but nr is still tested below.
        Select Case nad
            Case 3434 To 3445
                ' Offset of the address from 3434; for example, 3440 gives 6, which selects
                ' TextBox_7 and HScrollBar_7.
                el = nad - 3434
                nr += 1
                Select Case el
                    Case 0
                        EditControl(TextBox_1, HScrollBar_1, vala, False, False)
                        ' A value of zero replaces the text that EditControl set with "none".
                        If vala = 0 Then
                            TextBox_1.Text = "none"
                        End If
                    Case 1
                        EditControl(TextBox_2, HScrollBar_2, vala, False, False)
                        If vala = 0 Then
                            TextBox_2.Text = "none"
                        End If
                    Case 2
                        EditControl(TextBox_3, HScrollBar_3, vala, False, False)
                        If vala = 0 Then
                            TextBox_3.Text = "none"
                        End If
                    Case 3
                        EditControl(TextBox_4, HScrollBar_4, vala, False, False)
                        If vala = 0 Then
                            TextBox_4.Text = "none"
                        End If

                    Case 4
                        EditControl(TextBox_5, HScrollBar_5, vala, False, False)
                        If vala = 0 Then
                            TextBox_5.Text = "none"
                        End If

                    Case 5
                        EditControl(TextBox_6, HScrollBar_6, vala, False, False)
                        If vala = 0 Then
                            TextBox_6.Text = "none"
                        End If
                    Case 6
                        EditControl(TextBox_7, HScrollBar_7, vala, False, False)
                        If vala = 0 Then
                            TextBox_7.Text = "none"
                        End If
                    Case 7
                        EditControl(TextBox_8, HScrollBar_8, vala, False, False)
                        If vala = 0 Then
                            TextBox_8.Text = "none"
                        End If
                    Case 8
                        EditControl(TextBox_9, HScrollBar_9, vala, False, False)
                        If vala = 0 Then
                            TextBox_9.Text = "none"
                        End If
                    Case 9
                        EditControl(TextBox_10, HScrollBar_10, vala, False, False)
                        If vala = 0 Then
                            TextBox_10.Text = "none"
                        End If
                    Case 10
                        EditControl(TextBox_11, HScrollBar_11, vala, False, False)
                        If vala = 0 Then
                            TextBox_11.Text = "none"
                        End If
                    Case 11
                        EditControl(TextBox_12, HScrollBar_12, vala, False, False)
                        If vala = 0 Then
                            TextBox_12.Text = "none"
                        End If
                End Select
        End Select
        Nowrite = False
        If nr = 12 Then
            nr = 0
            GroupBox1.Enabled = True
            ControlBox = True
        End If
    End Sub

    Private Sub PrezziPresel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar_1.ValueChanged, HScrollBar_12.ValueChanged, HScrollBar_11.ValueChanged, HScrollBar_10.ValueChanged, HScrollBar_9.ValueChanged, HScrollBar_8.ValueChanged, HScrollBar_7.ValueChanged, HScrollBar_6.ValueChanged, HScrollBar_5.ValueChanged, HScrollBar_4.ValueChanged, HScrollBar_3.ValueChanged, HScrollBar_2.ValueChanged
        If Nowrite Then Exit Sub
        Costanti.Nome = sender.Name
        Costanti.Valore = sender.Value
        ' Takes the text after the underscore as the index: for "HScrollBar_12", InStr returns 11,
        ' so Mid starts at 12 and takes 13 - 11 = 2 characters, giving "12".
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))

        ' Index 12 gives NAdd 3434 + 11 = 3445, the address that was read, and NAddR 3446 + 11 =
        ' 3457.
        Costanti.NAdd = 3434 + CInt(Costanti.Indice - 1)
        Costanti.NAddR = 3446 + CInt(Costanti.Indice - 1)
        WriteControl(Costanti.NAdd, Costanti.NAddR, Costanti.Valore)
    End Sub
End Class
