Partial Public Class FrmBattuteFreddoB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like FrmBattuteFreddoA's: the form becomes a child of the main window, pairs its boxes with
    ''' the parameter indexes, numbers the labels and then starts the 3 s refresh.
    ''' </summary>
    Private Sub FrmBattuteFreddoB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = My.Forms.MDIForm
        Call makeList()
        Call InitMessaggi()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Same order as FrmBattuteFreddoA's list: each run of ten of ListPar1 ends with the box whose
    ''' name ends in 0, and each run of ListPar2 counts down and ends with the box ending in 9.
    ''' </summary>
    Private Sub makeList()
        ListPar1 = New ArrayList
        ListPar2 = New ArrayList
        For run As Integer = 0 To 6
            For k As Integer = 1 To 10
                ListPar1.Add(Controls.Find("TextBox" & (run * 10 + k Mod 10), True)(0))
            Next
            For Each k As Integer In New Integer() {8, 7, 6, 5, 4, 3, 2, 1, 0, 9}
                ListPar2.Add(Controls.Find("TextBox" & (130 - run * 10 + k), True)(0))
            Next
        Next
    End Sub
End Class
