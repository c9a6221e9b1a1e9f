' Localizes the form's tab pages and numbered labels on load, keeps the form on top, and uses a
' one-shot timer to call Seriale.Ondat on two blocks of 70 consecutive ids, 9921–9990 and
' 10121–10190. Closing the form calls Seriale.Offdat on the same two blocks, so the ranges in both
' handlers must stay matched.
Partial Public Class frmBattuteS3
    Inherits System.Windows.Forms.Form

    Private Sub frmBattuteS3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Sub InitMessaggi()
        Dim app As Control
        Dim Pagine As Collection = New Collection
        Dim NumeroForm As Byte

        Pagine.Add(Me.TabControl1.TabPages(0))
        Pagine.Add(Me.TabControl1.TabPages(1))
        MessaggiLingue.VisualizzaMessaggi(Pagine, MessaggiLingue.Titolo(Me))
        NumeroForm = MessaggiLingue.NumForm(Me)
        For Each app In Me.GroupBox2.Controls
            ' Each name checked here needs at least seven characters. The number after the seventh
            ' character is shown as is when it is a multiple of 10, otherwise plus 10. For
            ' example, suffix 3 gives 13 and 20 stays 20.
            If app.Name.Chars(5) = "1" Then
                If (Val(app.Name.Substring(7))) Mod 10 = 0 Then
                    app.Text = MessaggiLingue.Matrice(NumeroForm, 4) & " " & Val(app.Name.Substring(7))
                Else
                    app.Text = MessaggiLingue.Matrice(NumeroForm, 4) & " " & Val(app.Name.Substring(7)) + 10
                End If
            End If

        Next
        For Each app In Me.GroupBox3.Controls
            ' Same labeling rule as above, for names whose sixth character is 5.
            If app.Name.Chars(5) = "5" Then
                If (Val(app.Name.Substring(7))) Mod 10 = 0 Then
                    app.Text = MessaggiLingue.Matrice(NumeroForm, 4) & " " & Val(app.Name.Substring(7))
                Else
                    app.Text = MessaggiLingue.Matrice(NumeroForm, 4) & " " & Val(app.Name.Substring(7)) + 10
                End If
            End If

        Next


    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Cont As Integer
        ' Disabled before the loops so the Ondat calls run only once.
        Timer1.Enabled = False
        For Cont = 0 To 69
            Call Seriale.Ondat(9921 + Cont)
        Next Cont
        For Cont = 0 To 69
            Call Seriale.Ondat(10121 + Cont)
        Next Cont

    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim Cont As Byte
        For Cont = 0 To 69
            Seriale.Offdat(9921 + Cont)
        Next Cont
        For Cont = 0 To 69
            Seriale.Offdat(10121 + Cont)
        Next Cont
    End Sub
End Class
