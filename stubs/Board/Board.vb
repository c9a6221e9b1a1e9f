' Board stand-in (stubs/): a plain stand-in for the vending-machine control board at the far end of
' the serial line. It keeps a memory image and answers each request by computing the reply from that
' memory and the request; nothing is canned.
'
' Run as a program:   mono Board.exe <pty-path> [image-file] [--protocols=name,name...]
' Run in a test:      Dim b As New BoardStandIn : b.Mem(&H10)(&HA) = 1 : b.Start(ptyPath) ... b.Stop()
'                     (or Board.Line.Open(folder, "COM7", b), which also starts the socat pty pair)
'
' Memory: Memory(key) is a 64 KB Byte array per device. The key is the device byte (&H00, &H10 ...
' &H70) for unit/ext byte 0, or unit * 256 + device for another unit (e.g. &H110). Mem(key) makes a
' blank (all 0) one on first use.
' Image file: plain text lines "DEV ADDR b0 b1 ..." in hex, e.g. "10 000A 01 00 45 02" puts 01 00 45
' 02 at device &H10, address &H0A. Empty lines and lines starting with # or ' are skipped.
'
' How to add a protocol:
'  1. Write a class implementing IProtocol in its own file stubs/Board/<Name>.vb. Handle gets the
'     bytes received so far; it answers a whole frame with board.Send(...) and returns the bytes it
'     used, returns 0 to wait for more bytes, -1 if the bytes are not its frame. Keep the protocol's
'     own state (a mode, a flash image...) in fields of the class; a test finds the instance with
'     board.Find(Of MyProtocol)(). Use board.Mem(key) for the memory image.
'  2. Register it with one line in Shared Sub New below: Register("name", Function() New MyProtocol).
'     Protocols are tried in order. The first that returns > 0 takes the frame; the first that
'     returns 0 makes the board wait for more bytes; a byte no protocol takes is dropped.
'  3. Frames of different protocols can collide (ObsaRa's 01 ... 04 frames look like a 16-bit read
'     of device 0 with n = 2), so a program or test picks the set and its order:
'     New BoardStandIn("bus16", ...) or --protocols=bus16,... on the command line. With no choice,
'     all registered are used, in the order registered.
Imports System.Threading

Public Class BoardStandIn
    ''' <summary>Every protocol the board knows, by name, in the order they are tried by default.</summary>
    Public Shared ReadOnly Registered As New List(Of KeyValuePair(Of String, Func(Of IProtocol)))

    Shared Sub New()
        Register("bus16", Function() New Bus16)
        Register("cmd8", Function() New Cmd8)
        Register("obsara", Function() New ObsaRaProtocol)
        Register("gaia", Function() New Gaia)
        Register("flash007", Function() New Flash007)
    End Sub

    Public Shared Sub Register(name As String, make As Func(Of IProtocol))
        Registered.Add(New KeyValuePair(Of String, Func(Of IProtocol))(name, make))
    End Sub

    Public ReadOnly Memory As New Dictionary(Of Integer, Byte())
    Public ReadOnly Protocols As New List(Of IProtocol)
    ''' <summary>Where each frame received and each reply is traced (the program: the console).</summary>
    Public Trace As TextWriter

    Private ReadOnly Received As New List(Of Byte)
    Private Reader, Writer As FileStream
    Private Worker As Thread
    Private Running As Boolean

    ''' <summary>
    ''' A board that speaks the named protocols, tried in the order named, or every registered one
    ''' (in the order registered) when none is named.
    ''' </summary>
    Public Sub New(ParamArray names() As String)
        If names.Length = 0 Then names = Registered.Select(Function(r) r.Key).ToArray()
        For Each n In names
            Dim make = Registered.FirstOrDefault(Function(r) r.Key = n).Value
            If make Is Nothing Then Throw New ArgumentException("Unknown protocol: " & n)
            Protocols.Add(make.Invoke())
        Next
    End Sub

    ''' <summary>The 64 KB memory of a device (see the key at the top), blank on first use.</summary>
    Public Function Mem(key As Integer) As Byte()
        SyncLock Memory
            If Not Memory.ContainsKey(key) Then Memory(key) = New Byte(65535) {}
            Return Memory(key)
        End SyncLock
    End Function

    Public Function Find(Of T As IProtocol)() As T
        Return Protocols.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>Loads "DEV ADDR b0 b1 ..." lines (hex) into memory.</summary>
    Public Sub LoadImage(path As String)
        For Each line In File.ReadAllLines(path)
            Dim f = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length < 2 OrElse f(0).StartsWith("#") OrElse f(0).StartsWith("'") Then Continue For
            Dim m = Mem(Convert.ToInt32(f(0), 16))
            Dim addr = Convert.ToInt32(f(1), 16)
            For i = 2 To f.Length - 1
                m((addr + i - 2) And &HFFFF) = Convert.ToByte(f(i), 16)
            Next
        Next
    End Sub

    ''' <summary>Opens the board's end of the pty (raw, no echo) and answers on a background thread.</summary>
    Public Sub Start(ptyPath As String)
        Reader = New FileStream(ptyPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Writer = New FileStream(ptyPath, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Running = True
        Worker = New Thread(AddressOf Listen) With {.IsBackground = True, .Name = "board " & ptyPath}
        Worker.Start()
    End Sub

    ''' <summary>Stops answering. The reading thread ends when the line (socat) goes away.</summary>
    Public Sub [Stop]()
        Running = False
        Try
            Writer?.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>Sends a reply to the program.</summary>
    Public Sub Send(bytes As Byte())
        Trace?.WriteLine("> " & BitConverter.ToString(bytes).Replace("-", " "))
        Writer.Write(bytes, 0, bytes.Length)
        Writer.Flush()
    End Sub

    Private Sub Listen()
        Dim buf(4095) As Byte
        Dim last As DateTime = DateTime.Now
        Try
            Do While Running
                Dim n = Reader.Read(buf, 0, buf.Length)
                If n <= 0 OrElse Not Running Then Exit Do
                ' A frame left unfinished for a second is dropped: the programs time out and resend.
                If (DateTime.Now - last).TotalSeconds > 1 Then Received.Clear()
                last = DateTime.Now
                Received.AddRange(buf.Take(n))
                Trace?.WriteLine("< " & BitConverter.ToString(buf, 0, n).Replace("-", " "))
                Answer()
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
            ' The line was closed.
        End Try
        Try
            Reader.Dispose()
        Catch
        End Try
    End Sub

    Private Sub Answer()
        Do While Received.Count > 0 AndAlso Running
            Dim used = -1
            For Each p In Protocols
                used = p.Handle(Received, Me)
                If used >= 0 Then Exit For
            Next
            If used = 0 Then Exit Do
            Received.RemoveRange(0, Math.Max(used, 1))
        Loop
    End Sub
End Class

Module Program
    Function Main(args As String()) As Integer
        Dim names = args.Where(Function(a) a.StartsWith("--protocols=")).SelectMany(Function(a) a.Substring(12).Split(","c)).ToArray()
        Dim rest = args.Where(Function(a) Not a.StartsWith("--")).ToArray()
        If rest.Length < 1 Then
            Console.Error.WriteLine("usage: mono Board.exe <pty-path> [image-file] [--protocols=name,...]")
            Return 2
        End If
        Dim board As New BoardStandIn(names) With {.Trace = Console.Out}
        If rest.Length > 1 Then board.LoadImage(rest(1))
        board.Start(rest(0))
        Console.WriteLine("Board on " & rest(0) & ", protocols: " & String.Join(", ", board.Protocols.Select(Function(p) p.GetType().Name)))
        Do
            Thread.Sleep(1000)
        Loop
    End Function
End Module
