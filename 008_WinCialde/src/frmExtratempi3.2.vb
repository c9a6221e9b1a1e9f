' Form whose load disables the GroupBox1 controls named with "HScrollBar1", starts Timer1, fills
' the Label1 captions and stays on top; closing the form calls Offdat for a fixed block of 70
' consecutive indexes.
Partial Public Class frmExtratempi3
    Inherits System.Windows.Forms.Form
    Private Sub frmExtratempi3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.Contains("HScrollBar1") Then ctrl.Enabled = False
        Next
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub
    Sub InitMessaggi()
        Dim Pos As Byte
        Pos = Titolo(Me)
        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.Contains("Label1") Then
                ' The number is the name after its seventh character, e.g. "Label123" gives
                ' Val("3") = 3, shown as 13; non-numeric text gives 0.
                If Val(ctrl.Name.Substring(7)) Mod 10 = 0 Then
                    ctrl.Text = Matrice(Pos, 2) & " " & Val(ctrl.Name.Substring(7))
                Else
                    ' Because + binds tighter than &, the 10 is added before concatenation.
                    ctrl.Text = Matrice(Pos, 2) & " " & Val(ctrl.Name.Substring(7)) + 10
                End If
            End If
        Next
    End Sub
    Private Sub frmExtratempi3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim pos As Byte
        ' Covers indexes 8467 through 8536.
        For pos = 0 To 69
            Offdat(8467 + pos)
        Next

    End Sub
End Class
