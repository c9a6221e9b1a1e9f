' Sets this form's translated captions on load and starts a one-shot timer whose tick calls Ondat
' on 123 numbers: 50, 8987 to 9047 and 9188 to 9248. Closing the form calls Offdat on that same
' list, so the two lists must stay in step.
Partial Public Class frmGratisS1
    Inherits System.Windows.Forms.Form

    Private WithEvents Timer1 As System.Windows.Forms.Timer

    Private Sub frmGratisS1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim b As New Collection, c As Control
        Dim n As Byte

        b.Add(TabControl1.TabPages(0))
        b.Add(TabControl1.TabPages(1))
        MessaggiLingue.VisualizzaMessaggi(b, MessaggiLingue.Titolo(Me))

        n = MessaggiLingue.NumForm(Me)

        For Each c In GroupBox2.Controls
            ' Only controls whose sixth name character is 1 are relabeled, with column 4 of this
            ' form's message row followed by the name from its eighth character on, so names need
            ' at least seven characters.
            If c.Name.Chars(5) = "1" Then
                c.Text = MessaggiLingue.Matrice(n, 4) & " " & c.Name.Substring(7)
            End If
        Next

        For Each c In GroupBox3.Controls
            If c.Name.Chars(5) = "5" Then
                c.Text = MessaggiLingue.Matrice(n, 4) & " " & c.Name.Substring(7)
            End If
        Next

        Label7.Text = MessaggiLingue.Matrice(n, 5)
        Label8.Text = MessaggiLingue.Matrice(n, 5)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling first makes the tick run once, so Ondat runs after Load returns rather than
        ' during it.
        Timer1.Enabled = False

        Call Ondat(50)
        Call Ondat(8987)
        For cont As Integer = 0 To 59
            Call Ondat(8988 + cont)
        Next

        Call Ondat(9188)
        For cont As Integer = 0 To 59
            Call Ondat(9189 + cont)
        Next

    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call Offdat(50)
        Call Offdat(8987)
        For cont As Byte = 0 To 59
            Call Offdat(8988 + cont)
        Next

        Call Offdat(9188)
        For cont As Byte = 0 To 59
            Call Offdat(9189 + cont)
        Next
    End Sub

End Class
