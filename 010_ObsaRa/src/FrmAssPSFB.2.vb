' On load, makes the form an MDI child of MDIForm, runs makeList and InitMessaggi, then starts
' Timer1.
Partial Public Class FrmAssPSFB
    Inherits System.Windows.Forms.Form

    Private Sub FrmAssPSFA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True

    End Sub
End Class
