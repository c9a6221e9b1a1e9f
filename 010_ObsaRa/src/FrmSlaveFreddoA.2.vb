' On load, attaches the form as an MDI child, builds its list and messages, then starts its timer.
Partial Public Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' EXECUTE FORM LOAD
    ''' </summary>
    Private Sub FrmSlaveFreddoA_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        makeList()
        InitMessaggi()
        ' Enabled last, so no tick can fire before makeList and InitMessaggi have run.
        Timer1.Enabled = True
    End Sub


End Class
