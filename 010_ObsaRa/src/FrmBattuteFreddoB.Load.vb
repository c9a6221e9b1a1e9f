Partial Public Class FrmBattuteFreddoB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like FrmBattuteFreddoA's: the form becomes a child of the main window, pairs its boxes with
    ''' the parameter indexes, numbers the labels and then starts the 3 s refresh.
    ''' </summary>
    Private Sub FrmBattuteFreddoB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = My.Forms.MDIForm
        Call makeList(Me, ListPar1, ListPar2)
        Call InitMessaggi()
        Timer1.Enabled = True
    End Sub
End Class
