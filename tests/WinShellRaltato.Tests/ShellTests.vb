Public Class ShellTests
    <Fact>
    Public Sub StartShowsTheLaunchButtons()
        Dim f As New WinShellRaltato.MDIForm
        f.Show()
        Assert.True(f.Controls.Count > 0)
        f.Close()
    End Sub
End Class
