Namespace My
    ' The start form is FrmCheck (the licence check). It shows MDIForm and then closes itself, so
    ' the program ends when all forms are closed, not with its main form.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WinGaia.FrmCheck
        End Sub
    End Class
End Namespace
