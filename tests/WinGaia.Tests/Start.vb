''' <summary>
''' The program's own start, as a user runs it (its kernel32 calls served by stubs/kernel32.so,
''' preloaded as the README's start does): FrmCheck, the licence check, left in force. Each start
''' runs in a copy of the shell's layout (out/: the shell, WinGaia/) with a user data folder of its
''' own, where the program keeps its workstation file; xdotool types and clicks.
''' </summary>
Public Class Start
    Private Shared ReadOnly Built As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Start).Assembly.Location), "..", "..", "..", "..", "out"))

    ' Runs WinGaia from a fresh copy until its workstation window shows; job gets the process and
    ' the window, and the copy and whatever it started are removed afterwards.
    Private Shared Sub FirstStart(ByVal job As Action(Of Process, String))
        Dim work = Path.Combine(Path.GetTempPath(), "wg-" & Guid.NewGuid().ToString("N"))
        For Each file In Directory.GetFiles(Built).Concat(Directory.GetFiles(Path.Combine(Built, "WinGaia"), "*", SearchOption.AllDirectories))
            Dim target = Path.Combine(work, file.Substring(Built.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
        Dim before = Ui.Windows("WSW0155")
        Dim psi As New ProcessStartInfo("mono", "WinGaia.exe") With {.UseShellExecute = False, .WorkingDirectory = Path.Combine(work, "WinGaia")}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        psi.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(work, "config")
        Dim p = Process.Start(psi)
        Try
            Dim win = Ui.NewWindow("WSW0155", before, 30)
            Assert.NotEqual("", win)
            Threading.Thread.Sleep(1000)
            job(p, win)
        Finally
            If Not p.HasExited Then p.Kill()
            Ui.StopStartedFrom(work)
            Threading.Thread.Sleep(300)
            Directory.Delete(work, True)
        End Try
    End Sub

    Private Shared Sub Click(ByVal win As String, ByVal x As Integer, ByVal y As Integer)
        Ui.Run("xdotool", "mousemove --window " & win & " " & x & " " & y)
        Threading.Thread.Sleep(300)
        Ui.Run("xdotool", "click 1")
    End Sub

    ' The workstation window ("WSW0155") shows; a key typed into its five boxes is looked up in the
    ' key table, which is not here: the code's own message ("Please Reload SETUP") and End refuse it,
    ' and no main window is ever shown.
    <Fact>
    Public Sub StartShowsTheWorkstationWindowAndRefusesAWrongKey()
        FirstStart(Sub(p, win)
                       Dim boxes = Ui.Windows("WinGaia")
                       Click(win, 30, 60)
                       Ui.Run("xdotool", "type --delay 60 12345678901234567890")
                       Click(win, 25, 105)
                       Dim box = Ui.NewWindow("WinGaia", boxes)
                       Assert.Equal("WinGaia", Ui.Run("xdotool", "getwindowname " & box))
                       Ui.Run("xdotool", "key --window " & box & " Return")
                       Assert.True(p.WaitForExit(10000))
                   End Sub)
    End Sub

    ' Closing the workstation window with no level accepted starts the shell (..\WINRALTATO.EXE).
    <Fact>
    Public Sub ClosingTheWorkstationWindowStartsTheShell()
        FirstStart(Sub(p, win)
                       Dim shells = Ui.Windows("WSW0012")
                       Ui.CloseWindow(win)
                       Assert.True(p.WaitForExit(10000))
                       Assert.NotEqual("", Ui.NewWindow("WSW0012", shells))
                   End Sub)
    End Sub
End Class
