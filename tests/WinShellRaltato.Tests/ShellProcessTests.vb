Imports System.Diagnostics
Imports System.IO

''' <summary>
''' Jobs that end in the shell's End: they run the built shell from out/ as its own process under
''' the test's display, and click it with xdotool.
''' </summary>
Public Class ShellProcessTests
    Private Shared ReadOnly OutDir As String = Path.GetFullPath(Path.Combine(My.Application.Info.DirectoryPath, "..", "..", "..", "..", "out"))

    Private Shared Function StartShell() As Tuple(Of Process, String)
        Dim psi As New ProcessStartInfo("mono", "WINRALTATO.exe") With {.WorkingDirectory = OutDir, .UseShellExecute = False, .RedirectStandardOutput = True}
        Dim shell = Process.Start(psi)
        Dim win = Ui.Run("timeout", "20 xdotool search --sync --onlyvisible --name WSW0012").Split(CChar(vbLf))(0)
        Threading.Thread.Sleep(2000)
        Return Tuple.Create(shell, win)
    End Function

    Private Shared Sub Click(ByVal win As String, ByVal x As Integer, ByVal y As Integer)
        Ui.Run("xdotool", "mousemove --window " & win & " " & x & " " & y)
        Threading.Thread.Sleep(300)
        Ui.Run("xdotool", "click 1")
    End Sub

    <Fact>
    Public Sub EscExits()
        Dim s = StartShell()
        Try
            Click(s.Item2, 110, 12)
            Assert.True(s.Item1.WaitForExit(10000))
        Finally
            If Not s.Item1.HasExited Then s.Item1.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub WinGaiaLabelShowsAndStartsWinGaia()
        Dim s = StartShell()
        Try
            ' The label lies on the WinGaia button: it is seen where its window is stacked over the
            ' button's (xwininfo lists a window's children topmost first).
            Dim stack = Ui.Run("xwininfo", "-tree -id " & s.Item2)
            Assert.True(stack.IndexOf("""WinGaia FennotoSa Fennoto200""") < stack.IndexOf("""WinGaia"":"), stack)
            ' The label follows the WinGaia button (at 1024, 253) by 86 right and 8 down.
            Click(s.Item2, 1140, 285)
            Dim started = ""
            Dim sw = Stopwatch.StartNew()
            Do While started = "" AndAlso sw.Elapsed.TotalSeconds < 20
                started = Ui.Run("pgrep", "-f " & OutDir & "/WinGaia/WinGaia.exe")
            Loop
            Assert.NotEqual("", started)
            Assert.True(s.Item1.WaitForExit(10000))
        Finally
            If Not s.Item1.HasExited Then s.Item1.Kill()
            Ui.StopStartedFrom(OutDir & "/WinGaia/")
        End Try
    End Sub

    <Fact>
    Public Sub BoardProButtonStartsTheChildWithTheLevelAndClosesTheShell()
        Dim s = StartShell()
        Try
            ' BoardPro packs into the tenth slot, at (527, 253).
            Click(s.Item2, 600, 280)
            Assert.True(s.Item1.WaitForExit(10000))
            Assert.NotEqual("", Ui.Run("timeout", "20 xdotool search --sync --onlyvisible --name BoardPro"))
            Assert.Contains("BoardPro.exe /F01", Ui.Run("pgrep", "-af BoardPro.exe"))
        Finally
            If Not s.Item1.HasExited Then s.Item1.Kill()
            Ui.StopStartedFrom(OutDir & "/BoardPro/")
        End Try
    End Sub
End Class
