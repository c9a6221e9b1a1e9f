' Form that, on load, disables GroupBox1's controls whose names contain HScrollBar1, starts
' Timer1, captions the group's labels from the language table and stays on top; on closing it
' calls Seriale.Offdat for 70 consecutive values.
Partial Public Class frmExtratempi2
    Inherits System.Windows.Forms.Form

    Private Sub frmExtratempi2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.Contains("HScrollBar1") Then
                ctrl.Enabled = False
            End If
        Next ctrl
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Sub InitMessaggi()
        Dim Lingua As Byte
        Lingua = MessaggiLingue.Titolo(Me)
        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.Contains("Label1") Then
                ' Substring(7) skips the first seven name characters, so a label named Label1025
                ' yields 25.
                If Val(ctrl.Name.Substring(7)) Mod 10 = 0 Then
                    ctrl.Text = MessaggiLingue.Matrice(Lingua, 2) & Val(ctrl.Name.Substring(7))
                Else
                    ' Because + binds tighter than &, 10 is added before concatenating, so 25
                    ' shows as 35.
                    ctrl.Text = MessaggiLingue.Matrice(Lingua, 2) & Val(ctrl.Name.Substring(7)) + 10
                End If
            End If
        Next ctrl
    End Sub
    Private Sub frmExtratempi2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' i runs from 0 to 69, covering values 8367 through 8436.
        For i As Byte = 0 To 69  'arriva fino a 69
            Seriale.Offdat(8367 + i)
        Next
    End Sub

End Class
