' On load, makes the form a child of the application's MDI form, calls makeList and InitMessaggi,
' then enables Timer1.
Partial Public Class FrmAssPSFA
    Inherits System.Windows.Forms.Form

    Private Sub FrmAssPSFA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = My.Forms.MDIForm
        makeList()

        InitMessaggi()
        Timer1.Enabled = True
    End Sub

End Class
