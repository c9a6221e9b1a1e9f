' On load, the form joins MDIForm as an MDI child, runs makeList and InitMessaggi, and only then
' enables Timer1.
Partial Public Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    Private Sub FrmSlaveFreddoA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

End Class
