Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' MDIForm's default instance becomes the form the application opens first.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WinCialde.MDIForm
        End Sub
    End Class
End Namespace
