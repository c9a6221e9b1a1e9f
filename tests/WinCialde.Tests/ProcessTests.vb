Imports System.IO

''' <summary>
''' What ends in End, run on the built program as its own process (out/WinCialde/WinCialde.exe
''' in a copy of the shell's layout), clicked with xdotool.
''' </summary>
Public Class ProcessTests
    ''' <summary>
    ''' The folder of the test assembly; the built program's "out" folder is four levels above it.
    ''' </summary>
    Private Shared ReadOnly Bin As String = Path.GetDirectoryName(GetType(ProcessTests).Assembly.Location)

    <Fact>
    Public Sub FileExitStartsTheShell()
        Dim built = Path.GetFullPath(Path.Combine(Bin, "..", "..", "..", "..", "out"))
        ' The top-level files of out and the whole WinCialde subtree are copied to a fresh folder,
        ' keeping their relative paths. Each run is therefore separate, and its processes can
        ' later be found by that path.
        Dim work = Path.Combine(Path.GetTempPath(), "wc-" & Guid.NewGuid().ToString("N"))
        For Each file In Directory.GetFiles(built).Concat(Directory.GetFiles(Path.Combine(built, "WinCialde"), "*", SearchOption.AllDirectories))
            Dim target = Path.Combine(work, file.Substring(built.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
        ' Windows with these titles that already exist are noted, so NewWindow can pick out only
        ' the one that appears after this start.
        Dim before = Ui.Windows("WinCialde").Concat(Ui.Windows("WSW0012")).ToArray()
        Dim psi As New ProcessStartInfo("mono", "WinCialde.exe") With {.UseShellExecute = False, .WorkingDirectory = Path.Combine(work, "WinCialde")}
        ' Mono's path mapping ignores case and backslashes in file names.
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim p = Process.Start(psi)
        Try
            Dim win = Ui.NewWindow("WinCialde", before)
            Assert.NotEqual("", win)
            Threading.Thread.Sleep(1500)
            ' File, then its fifth item, Exit (Load, Save, Connect, Write Board, Exit; 22 pixels each).
            Ui.Run("xdotool", "mousemove --window " & win & " 15 12")
            Threading.Thread.Sleep(300)
            Ui.Run("xdotool", "click 1")
            Threading.Thread.Sleep(800)
            Ui.Run("xdotool", "mousemove --window " & win & " 40 125")
            Threading.Thread.Sleep(300)
            Ui.Run("xdotool", "click 1")
            ' Exit must end the process within 15 s and bring up a new WSW0012 window.
            Assert.True(p.WaitForExit(15000))
            Assert.NotEqual("", Ui.NewWindow("WSW0012", before))
        Finally
            If Not p.HasExited Then p.Kill()
            ' Kills every process whose command line mentions the work folder, including a shell
            ' started from the copy. Reads fail for processes that have already gone, and those
            ' failures are ignored.
            For Each proc In Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).Where(Function(n) n.All(AddressOf Char.IsDigit))
                Try
                    If IO.File.ReadAllText("/proc/" & proc & "/cmdline").Contains(work) Then Process.GetProcessById(CInt(proc)).Kill()
                Catch
                End Try
            Next
            Threading.Thread.Sleep(300)
            Directory.Delete(work, True)
        End Try
    End Sub
End Class
