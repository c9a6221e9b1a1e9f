Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The application framework calls this at startup to make Form2 the main form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BoardPro05.Form2
        End Sub
    End Class
End Namespace
