Partial Public Class frmItemNumber2
    Inherits System.Windows.Forms.Form

    Private Sub frmItemNumber2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Inizializzazzione Form

        For Each ctrl In Me.GroupBox1.Controls
            ' Every GroupBox1 control whose name contains "HScrollBar1" starts disabled when the
            ' form loads.
            If ctrl.Name.Contains("HScrollBar1") Then
                ctrl.Enabled = False
            End If
        Next
        Timer1.Enabled = True

        InitMessaggi()
        Me.TopMost = True
    End Sub
    Public Sub InitMessaggi()
        ' The returned byte picks this form's row of the message table, and column 2 of that row
        ' prefixes each label.
        Dim msg As Byte = MessaggiLingue.Titolo(Me)

        For Each ctrl In Me.GroupBox1.Controls
            If ctrl.Name.Contains("Label1") Then
                ' The number is read from index 7 of the name, so "Label1013" gives 13 and is
                ' shown as 23, while "Label1020" shows 20.
                If Val(ctrl.Name.Substring(7)) Mod 10 = 0 Then
                    ctrl.Text = MessaggiLingue.Matrice(msg, 2) & " " & Val(ctrl.Name.Substring(7))
                Else
                    ctrl.Text = MessaggiLingue.Matrice(msg, 2) & " " & Val(ctrl.Name.Substring(7)) + 10

                End If
            End If

        Next


    End Sub

    Private Sub frmItemNumber2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Chiusura Form

        Dim i As Byte

        i = 0
        Do
            ' The loop runs for i from 0 to 69, making 70 calls that cover 8167 through 8236.
            Seriale.Offdat(8167 + i)
            i = i + 1
        Loop Until i > 69

    End Sub
End Class
