' Sets MDIForm as the main form the application framework shows at startup.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UniversalFlash.MDIForm
        End Sub
    End Class
End Namespace
