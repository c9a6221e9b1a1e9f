' Form that, on load, disables the group box's HScrollBar1 controls, starts Timer1, labels its
' Label1 controls with localized text and stays on top; on closing it calls Seriale.Offdat for 70
' consecutive values.
Partial Public Class frmItemNumber3
    Inherits System.Windows.Forms.Form

    Private Sub frmItemNumber3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.Contains("HScrollBar1") Then
                ctrl.Enabled = False
            End If
        Next
        Timer1.Enabled = True

        Call InitMessaggi()
        Me.TopMost = True

    End Sub
    Public Sub InitMessaggi()
        Dim i As Byte
        i = MessaggiLingue.Titolo(Me)

        For Each ctrl In GroupBox1.Controls

            If ctrl.Name.Contains("Label1") Then

                ' The number is read from the name starting at index 7; multiples of 10 are shown
                ' unchanged and others get 10 added, so 5 shows as 15 and 20 stays 20.
                If Val(ctrl.Name.Substring(7)) Mod 10 = 0 Then

                    ctrl.Text = MessaggiLingue.Matrice(i, 2) & " " & Val(ctrl.Name.Substring(7))
                Else
                    ' Because + binds tighter than &, the 10 is added numerically before the
                    ' string is joined.
                    ctrl.Text = MessaggiLingue.Matrice(i, 2) & " " & Val(ctrl.Name.Substring(7)) + 10
                End If
            End If
        Next


    End Sub
    Private Sub frmItemNumber3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        ' Covers 8267 through 8336.
        For i = 0 To 69
            Call Seriale.Offdat(8267 + i)
        Next i

    End Sub
End Class
