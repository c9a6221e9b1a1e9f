Imports System.IO
Imports Board

' The shell's WinFENNOTO job: Button_Click probes the COMn ports (GetBoardCode, Read) for the board
' code at device &H10, address &HA, and starts ObsaRa, NuovaMaster, or shows FrmOffline.
Public Class ProbeTests
    <Theory>
    <InlineData("01 00 45 02", "\ObsaRa\ObsaRa.exe""")>
    <InlineData("00 00 45 02", "\SoftwareAperto\NuovaMaster.exe"" /WinFENNOTO")>
    <InlineData("01 00 46 02", Nothing)>
    <InlineData(Nothing, Nothing)>
    Public Sub WinFennotoStartsTheProgramForTheBoardCode(code As String, child As String)
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "probe" & Guid.NewGuid().ToString("N"))).FullName
        Dim here = Directory.GetCurrentDirectory()
        Dim board As BoardStandIn = Nothing
        If code IsNot Nothing Then
            board = New BoardStandIn("bus16")
            Dim b = code.Split(" "c).Select(Function(x) Convert.ToByte(x, 16)).ToArray()
            Array.Copy(b, 0, board.Mem(&H10), &HA, b.Length)
        End If
        Dim shell As New WinShellRaltato.MDIForm
        ' StartSW ends the process once Shell starts a child: the children must be absent here.
        Dim exeDir = Path.GetDirectoryName(GetType(WinShellRaltato.MDIForm).Assembly.Location)
        Assert.False(File.Exists(exeDir & "/ObsaRa/ObsaRa.exe") OrElse File.Exists(exeDir & "/SoftwareAperto/NuovaMaster.exe"))
        Using Line.Open(folder, "COM7", board)
            Directory.SetCurrentDirectory(folder)
            Try
                shell.Show()
                ' The children are not in the test folder, so StartSW's Shell fails and its End is never reached.
                Dim seen = ShellTests.CloseNextModal(shell)
                CType(shell.Controls.Find("Button20", True)(0), Button).PerformClick()
                If child Is Nothing Then
                    Assert.StartsWith("Offline|", seen())
                    Assert.Equal("", shell.FileName)
                Else
                    Assert.Equal("""" & exeDir & child, shell.FileName)
                    Assert.Contains("Program not available", seen())
                End If
            Finally
                Directory.SetCurrentDirectory(here)
                shell.Close()
            End Try
        End Using
        Directory.Delete(folder, True)
    End Sub
End Class
