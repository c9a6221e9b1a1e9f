''' <summary>
''' The program's own start: FrmCheck, the licence check, left in force. Here its first Windows
''' call (CreateMutex in kernel32) is not to be had, and the code's own path follows: the load
''' fails and the program ends without ever showing MDIForm.
''' </summary>
Public Class Start
    <Fact>
    Public Sub StartEndsAtTheLicenceCheckWithoutKernel32()
        Dim exe = GetType(MDIForm).Assembly.Location
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("mono", """" & exe & """") With {
            .WorkingDirectory = Path.GetDirectoryName(exe), .UseShellExecute = False,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        p.Start()
        Dim err = p.StandardError.ReadToEndAsync()
        Dim out = p.StandardOutput.ReadToEndAsync()
        Dim ended = p.WaitForExit(30000)
        If Not ended Then p.Kill()
        Assert.True(ended)
        Assert.Contains("DllNotFoundException: kernel32", out.Result & err.Result)
        Assert.Contains("FrmCheck_Load", out.Result & err.Result)
    End Sub
End Class
