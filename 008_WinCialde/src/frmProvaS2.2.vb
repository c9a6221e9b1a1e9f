' Localizes the form on load and keeps it on top, then starts a timer whose first tick calls
' Seriale.Ondat for 50, 9389, 9450–9519, 9590 and 9651–9720. Closing the form calls Seriale.Offdat
' for that same set, so the two lists must stay in step.
Partial Public Class frmProvaS2
    Inherits System.Windows.Forms.Form

    Private Sub frmProvaS2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim obj As System.Windows.Forms.Control

        Dim tb As New Collection
        tb.Add(TabControl1.TabPages(0))
        tb.Add(TabControl1.TabPages(1))

        Dim n As Byte
        MessaggiLingue.VisualizzaMessaggi(tb, MessaggiLingue.Titolo(Me))
        n = MessaggiLingue.NumForm(Me)

        For Each obj In GroupBox2.Controls
            ' Only controls whose sixth name character is "1" are relabelled, and the number after
            ' the seventh character is the suffix.
            If obj.Name(5) = "1" Then
                If Val(obj.Name.Substring(7)) Mod 10 = 0 Then
                    obj.Text = MessaggiLingue.Matrice(n, 4) & " " & Val(obj.Name.Substring(7))
                Else
                    ' A suffix that isn't a multiple of ten is shown plus ten, because + binds
                    ' before &: suffix 25 gives "… 35", while suffix 30 stays "… 30".
                    obj.Text = MessaggiLingue.Matrice(n, 4) & " " & Val(obj.Name.Substring(7)) + 10
                End If
            End If
        Next
        For Each obj In GroupBox3.Controls
            If obj.Name(5) = "5" Then
                If Val(obj.Name.Substring(7)) Mod 10 = 0 Then
                    obj.Text = MessaggiLingue.Matrice(n, 4) & " " & Val(obj.Name.Substring(7))
                Else
                    obj.Text = MessaggiLingue.Matrice(n, 4) & " " & Val(obj.Name.Substring(7)) + 10
                End If
            End If
        Next

        Label7.Text = MessaggiLingue.Matrice(n, 5)
        Label8.Text = MessaggiLingue.Matrice(n, 5)
    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled first, so this body runs only once per load.
        Timer1.Enabled = False
        Seriale.Ondat(50)

        Seriale.Ondat(9389)
        For i As Integer = 0 To 69
            Seriale.Ondat(9450 + i)
        Next
        Seriale.Ondat(9590)
        For i As Integer = 0 To 69
            Seriale.Ondat(9651 + i)
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(50)
        Seriale.Offdat(9389)
        For i As Byte = 0 To 69
            Seriale.Offdat(9450 + i)
        Next
        Seriale.Offdat(9590)
        For i As Byte = 0 To 69
            Seriale.Offdat(9651 + i)
        Next
    End Sub
End Class
