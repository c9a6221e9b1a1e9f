' Polls value groups 24 and 18 on a timer and shows them in text boxes, enabling the form's
' controls only when both reads succeed. Each tick reads both groups, then loadValues fills the
' boxes.
Partial Public Class FrmBattuteFreddoA
    Inherits System.Windows.Forms.Form

    Private ListPar1 As New ArrayList
    Private ListPar2 As New ArrayList

    Private Sub EnabComp(ByVal flag As Boolean)

        ' Only top-level controls are toggled; children follow their container's Enabled state.
        For Each ControlloGNR As Control In Me.Controls()
            ControlloGNR.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        Dim i As Integer

        For Each TBox As TextBox In ListPar1
            ' The box's position in its list is the value index.
            i = ListPar1.IndexOf(TBox)
            TBox.Text = ListValOOT(18, i)
        Next

        For Each TBox As TextBox In ListPar2
            i = ListPar2.IndexOf(TBox)
            TBox.Text = ListValOOT(24, i)
        Next

        ' Indexes 88 and 89 of each group go to dedicated boxes.
        TextBoxAC1.Text = ListValOOT(24, 88)
        TextBoxAC2.Text = ListValOOT(24, 89)
        TextBoxNAC1.Text = ListValOOT(18, 88)
        TextBoxNAC2.Text = ListValOOT(18, 89)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If busy Then
            Exit Sub
        End If
        ' The timer is paused during the read so ticks cannot overlap, and later ticks wait 3000
        ' ms.
        Timer1.Enabled = False
        Timer1.Interval = 3000
        ' AndAlso reads group 18 only if group 24 succeeds.
        If ReadGroup(24, False) AndAlso ReadGroup(18, False) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        Timer1.Enabled = True
    End Sub

    Private Sub Form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub
End Class
