Imports System.IO

''' <summary>
''' The jobs of BoardPro (003) through its window, Form1, with the serial line (and the board
''' stand-in) linked as COM7 in a working folder of the test's own. In-process the test sets the
''' level itself (Livello 1, not demo); the starts and Connect, which ends in End, run the program
''' as its own process with the arguments the shell passes.
''' </summary>
Public Class BoardProTests
    Implements IDisposable

    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "bp-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly OldDir As String = Environment.CurrentDirectory
    Private ReadOnly Ui As New Ui
    Private ReadOnly Forms As New List(Of Form)
    Private Shared ReadOnly Bin As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)

    Public Sub New()
        Directory.CreateDirectory(Work)
        Environment.CurrentDirectory = Work
        Livello = 1
        Demo = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Forms
            f.Hide()
        Next
        Ui.Dispose()
        Environment.CurrentDirectory = OldDir
        Directory.Delete(Work, True)
    End Sub

    Private Function Start() As Form1
        Dim f As New Form1
        Forms.Add(f)
        f.Show()
        Return f
    End Function

    Private Shared Sub PickCom7(f As Form1)
        f.mnuCOM.PerformClick()
        f.mnuCOM.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "COM7").PerformClick()
    End Sub

    ''' <summary>The built shell's folder (out/: the shell, BoardPro below it) copied to the working folder.</summary>
    Private Function Layout() As String
        Dim built = Path.GetFullPath(Path.Combine(Bin, "..", "..", "..", "..", "out"))
        For Each file In Directory.GetFiles(built).Concat(Directory.GetFiles(Path.Combine(built, "BoardPro"), "*", SearchOption.AllDirectories))
            Dim target = Path.Combine(Work, file.Substring(built.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
        IO.File.Delete(Path.Combine(Work, "BoardPro", "BoardPro.ini"))
        IO.File.Delete(Path.Combine(Work, "BoardPro", "BoardPro05", "BoardPro05.ini"))
        Return Path.Combine(Work, "BoardPro")
    End Function

    <Fact>
    Public Sub StartWithLevelOneIsNotDemo()
        Assert.Equal("BoardPro", Ui.StartedTitle(Path.Combine(Bin, "BoardPro.exe"), "/FA1", "BoardPro"))
    End Sub

    <Fact>
    Public Sub StartWithoutArgumentsIsDemo()
        Assert.Equal("BoardPro - DEMO", Ui.StartedTitle(Path.Combine(Bin, "BoardPro.exe"), "", "BoardPro"))
    End Sub

    <Fact>
    Public Sub ComPickTicksThePortAndARestartReadsItBack()
        Using line = Board.Line.Open(Work, "COM7")
            Dim f = Start()
            PickCom7(f)
            Assert.Equal("COM7", Pcom)
            Assert.True(CType(f.mnuCOM.DropDownItems(0), ToolStripMenuItem).Checked)
            Pcom = ""
            Dim again = Start()
            Assert.Equal("COM7", Pcom)
            Assert.Equal("COM7", again.SP.PortName)
            Assert.True(CType(again.mnuCOM.DropDownItems(0), ToolStripMenuItem).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectToAPortWithNoBoardShowsTheCommunicationError()
        Using line = Board.Line.Open(Work, "COM7")
            Dim f = Start()
            PickCom7(f)
            f.mnuConnect.PerformClick()
            Assert.Equal({"Communication error"}, Ui.Messages)
            Assert.True(f.MenuStrip1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub InfoOpensProgramsAndAbout()
        Dim f = Start()
        f.smnuPrograms.PerformClick()
        f.smnuAbout.PerformClick()
        Dim open = Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
        Assert.Contains(open, Function(x) TypeOf x Is FrmInfoPRG)
        Assert.Contains(open, Function(x) TypeOf x Is FrmInfo AndAlso x.Text = "Info BoardPro")
        For Each x In open.Where(Function(o) TypeOf o Is FrmInfo OrElse TypeOf o Is FrmInfoPRG)
            x.Close()
        Next
    End Sub

    <Fact>
    Public Sub CloseStartsTheShell()
        Dim dir = Layout()
        Dim before = Ui.Windows("BoardPro").Concat(Ui.Windows("WSW0012")).ToArray()
        Dim psi As New ProcessStartInfo("mono", "BoardPro.exe /FA1") With {.UseShellExecute = False, .WorkingDirectory = dir}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim p = Process.Start(psi)
        Try
            Dim win = Ui.NewWindow("BoardPro$", before)
            Assert.NotEqual("", win)
            Threading.Thread.Sleep(1000)
            Ui.CloseWindow(win)
            Assert.True(p.WaitForExit(15000))
            Assert.NotEqual("", Ui.NewWindow("WSW0012", before))
        Finally
            If Not p.HasExited Then p.Kill()
            Ui.StopStartedFrom(Work)
        End Try
    End Sub

    ''' <summary>
    ''' The built layout (out/BoardPro, BoardPro05 below it) is copied to the working folder; the port
    ''' is COM7 by BoardPro.ini; the board reports model 256 at device &amp;H10 and bit 7 at address 13.
    ''' Connect (clicked with xdotool) then starts BoardPro05 with "/FA7" and BoardPro ends.
    ''' </summary>
    <Fact>
    Public Sub ConnectStartsBoardPro05WithTheLevelAndPort()
        Dim dir = Layout()
        IO.File.WriteAllLines(Path.Combine(dir, "BoardPro.ini"), {"Port=COM7", "Language=English"})
        Dim b As New BoardStandIn("bus16")
        b.Mem(&H10)(12) = &H0
        b.Mem(&H10)(13) = &H1
        b.Mem(&H0)(13) = &H80
        Using line = Board.Line.Open(dir, "COM7", b)
            Dim before = Ui.Windows("BoardPro")
            Dim psi As New ProcessStartInfo("mono", "BoardPro.exe /FA1") With {.UseShellExecute = False, .WorkingDirectory = dir}
            psi.EnvironmentVariables("MONO_IOMAP") = "all"
            Dim p = Process.Start(psi)
            Try
                Dim win = Ui.NewWindow("BoardPro$", before)
                Assert.NotEqual("", win)
                Threading.Thread.Sleep(1000)
                Ui.Run("xdotool", "mousemove --window " & win & " 30 12")
                Threading.Thread.Sleep(300)
                Ui.Run("xdotool", "click 1")
                Assert.True(p.WaitForExit(15000))
                Dim ini = Path.Combine(dir, "BoardPro05", "BoardPro05.ini")
                ' BoardPro05 saves its .ini when "/FA7" picks COM7.
                Assert.True(Ui.WaitFor(Function() IO.File.Exists(ini) AndAlso IO.File.ReadAllText(ini).StartsWith("Port=COM7"), 20))
                Assert.Equal("BoardPro05", Ui.Run("xdotool", "getwindowname " & Ui.NewWindow("BoardPro05", before)))
            Finally
                If Not p.HasExited Then p.Kill()
                Ui.StopStartedFrom(Work)
            End Try
        End Using
    End Sub
End Class
