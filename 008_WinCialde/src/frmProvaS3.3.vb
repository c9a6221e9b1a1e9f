' When the form loads, it relabels its tab pages and numbered controls in the current language,
' stays on top, and starts a timer. The timer's first tick calls Seriale.Ondat once on a fixed set
' of codes. Closing the form calls Seriale.Offdat on the same codes in the same order, so the two
' lists must stay matched.
Partial Public Class frmProvaS3
    Inherits System.Windows.Forms.Form

    Private Sub frmProvaS3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim ctl As Control
        Dim Arr As New Collection
        Dim NumLingua As Byte

        Arr.Add(TabControl1.TabPages(0))
        Arr.Add(TabControl1.TabPages(1))
        MessaggiLingue.VisualizzaMessaggi(Arr, MessaggiLingue.Titolo(Me))
        NumLingua = MessaggiLingue.NumForm(Me)
        For Each ctl In GroupBox2.Controls
            ' Only controls whose sixth name character is "1" are relabelled. The number taken
            ' from the eighth character onward is kept when it is a multiple of ten and raised by
            ' ten otherwise, so a suffix of 3 shows 13 and a suffix of 20 shows 20.
            If ctl.Name(5) = "1" Then
                If Val(ctl.Name.Substring(7)) Mod 10 = 0 Then
                    ctl.Text = MessaggiLingue.Matrice(NumLingua, 4) + " " + CStr(Val(ctl.Name.Substring(7)))
                Else
                    ctl.Text = MessaggiLingue.Matrice(NumLingua, 4) + " " + CStr(Val(ctl.Name.Substring(7)) + 10)
                End If
            End If
        Next

        For Each ctl In GroupBox3.Controls
            ' Same numbering rule for GroupBox3, here selecting controls with a "5" in that
            ' position.
            If ctl.Name(5) = "5" Then
                If Val(ctl.Name.Substring(7)) Mod 10 = 0 Then
                    ctl.Text = MessaggiLingue.Matrice(NumLingua, 4) + " " + CStr(Val(ctl.Name.Substring(7)))
                Else
                    ctl.Text = MessaggiLingue.Matrice(NumLingua, 4) + " " + CStr(Val(ctl.Name.Substring(7)) + 10)
                End If
            End If
        Next
        Label7.Text = MessaggiLingue.Matrice(NumLingua, 5)
        Label8.Text = MessaggiLingue.Matrice(NumLingua, 5)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer before anything else makes this tick run only once.
        Timer1.Enabled = False
        Seriale.Ondat(50)  '0x32  comando vetto principale + masse
        Seriale.Ondat(9389)
        Dim incc As Integer
        ' Covers codes 9520 to 9589; the loop below covers 9721 to 9790.
        For incc = 0 To 69
            Seriale.Ondat(9520 + incc)
        Next
        Seriale.Ondat(9590)
        For incc = 0 To 69
            Seriale.Ondat(9721 + incc)
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(50)  '0x32  comando vetto principale + masse
        Seriale.Offdat(9389)
        ' A Byte counter is enough because it only runs from 0 to 69.
        Dim incc As Byte
        For incc = 0 To 69
            Seriale.Offdat(9520 + incc)
        Next
        Seriale.Offdat(9590)
        For incc = 0 To 69
            Seriale.Offdat(9721 + incc)
        Next
    End Sub

End Class
