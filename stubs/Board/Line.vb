' Board stand-in: the serial line for tests. Starts a socat pty pair whose program end is the link
' <folder>/<COMn> (Mono's SerialPort opens "COMn" relative to the working folder) and whose board end
' is <folder>/board-<COMn>, then starts a BoardStandIn on the board end in this process.
'   Using line = Line.Open(folder, "COM7", board)   ' board may be Nothing: a line with no board
'       ... the program opens COM7 from folder ...
'   End Using                                       ' stops the board and socat, removes the links
' The program side needs stubs/ptyshim.so in LD_PRELOAD (test.sh sets it).
Imports System.Diagnostics
Imports System.Threading

Public Class Line
    Implements IDisposable

    Public ReadOnly Link As String
    Public ReadOnly BoardLink As String
    Public ReadOnly Board As BoardStandIn
    Private ReadOnly Socat As Process

    Private Sub New(folder As String, comName As String, board As BoardStandIn)
        Link = Path.Combine(folder, comName)
        BoardLink = Path.Combine(folder, "board-" & comName)
        Me.Board = board
        File.Delete(Link)
        File.Delete(BoardLink)
        Socat = Process.Start(New ProcessStartInfo("socat", String.Format("pty,raw,echo=0,link={0} pty,raw,echo=0,link={1}", Link, BoardLink)) With {.UseShellExecute = False})
        Dim sw = Stopwatch.StartNew()
        Do Until File.Exists(Link) AndAlso File.Exists(BoardLink)
            If sw.ElapsedMilliseconds > 5000 OrElse Socat.HasExited Then Throw New IOException("socat did not make the pty links in " & folder)
            Thread.Sleep(20)
        Loop
        board?.Start(BoardLink)
    End Sub

    ''' <summary>Starts the pty pair <folder>/<comName> and, if given, the board on its other end.</summary>
    Public Shared Function Open(folder As String, comName As String, Optional board As BoardStandIn = Nothing) As Line
        Return New Line(folder, comName, board)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Board?.Stop()
        Try
            If Not Socat.HasExited Then Socat.Kill()
            Socat.WaitForExit(2000)
        Catch
        End Try
        File.Delete(Link)
        File.Delete(BoardLink)
    End Sub
End Class
