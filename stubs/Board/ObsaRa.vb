' Board stand-in: the framed protocol of ObsaRa (010).
'   request  01 | LEN lo | LEN hi | ADDR | CMD | DATA... | CHK lo | CHK hi | 04
'            LEN = 2 + data length, CHK = 16-bit sum of ADDR, CMD and DATA
'   reply    01 | LEN lo | LEN hi | ADDR | CMD | STATUS | PAYLOAD... | CHK lo | CHK hi | 04
'            LEN = 3 + payload length, CHK = 16-bit sum of ADDR, CMD, STATUS and PAYLOAD
' and the raw protocol-change bytes AA 30 0C 08 45 00 (no reply), and CMD 04 {00} (back to the
' other protocol, no reply).
' Memory: the parameter groups (Params: CMD F4 sub-commands 1 read, 3 write; CMD 20 the parameter
' file image in blocks), the out-of-table groups (OutOfTable: sub-command 9, statistics and alarm
' records), the clock (sub-commands 4/5), the language list (8) and the technician state (12).
' A group keeps a value width and its values by ID; reads page its records [ID][value LE] in
' pieces of PacketSize - 9 bytes.
Public Class ObsaRaProtocol
    Implements IProtocol

    Public Class Gruppo
        Public Width As Integer
        Public ReadOnly Values As New SortedDictionary(Of Integer, Long)

        Public Sub New(width As Integer, Optional ids As Integer = 0)
            Me.Width = width
            For id = 0 To ids - 1
                Values(id) = 0
            Next
        End Sub

        ''' <summary>Records [ID][value LE, Width bytes], as the program reads and files them.</summary>
        Public Function Records() As Byte()
            Dim r As New List(Of Byte)
            For Each kv In Values
                r.Add(CByte(kv.Key))
                r.AddRange(BitConverter.GetBytes(kv.Value).Take(Width))
            Next
            Return r.ToArray()
        End Function
    End Class

    Public Const SOH As Byte = 1, EOT As Byte = 4
    Public Shared ReadOnly CambioProtocollo As Byte() = {&HAA, &H30, &HC, &H8, &H45, &H0}

    ''' <summary>The packet size the status reports (bytes 24-25), the program's DimBuffer.</summary>
    Public PacketSize As Integer = 64
    Public ReadOnly Params As New Dictionary(Of Integer, Gruppo)
    Public ReadOnly OutOfTable As New Dictionary(Of Integer, Gruppo)
    ''' <summary>Clock: flags (bit 1 = RTC present), sec, min, hour, weekday 1-7, day, month, year-2000.</summary>
    Public Clock As Byte() = {2, 0, 0, 12, 1, 1, 1, 24}
    Public Languages As String() = {"ITA", "ENG"}
    ''' <summary>Technician: the last command {3, n, ...} and the test dispense state.</summary>
    Public TecnicoCmd As Byte() = {}
    Public TestRunning As Boolean, TestSelection As Byte, TestCount As Integer, AlarmPointer As Byte
    ''' <summary>Protocol-change sequences received, and whether the board is in this protocol.</summary>
    Public Changes As Integer, Active As Boolean = True
    ''' <summary>The 64-byte header of the parameter file (board 581, byte 18 = 1, byte 23 = 4).</summary>
    Public Header(63) As Byte
    Private Image As New List(Of Byte)
    Private ReadBlocks As Byte()

    Public Sub New()
        ' A board as delivered: groups 0-29 with IDs 0-255 at 0, four-byte words in 27 and 28;
        ' statistics 18-29 with IDs 0-91.
        For g = 0 To 29
            Params(g) = New Gruppo(If(g = 27 OrElse g = 28, 4, 2), 256)
        Next
        For g = 18 To 29
            OutOfTable(g) = New Gruppo(4, 92)
        Next
        Header(18) = 1
        Header(20) = 581 Mod 256
        Header(21) = 581 \ 256
        Header(23) = 4
    End Sub

    Public Function Handle(buffer As List(Of Byte), board As BoardStandIn) As Integer Implements IProtocol.Handle
        If buffer(0) = CambioProtocollo(0) Then
            Dim n = Math.Min(buffer.Count, CambioProtocollo.Length)
            If Not buffer.Take(n).SequenceEqual(CambioProtocollo.Take(n)) Then Return -1
            If n < CambioProtocollo.Length Then Return 0
            Changes += 1
            Active = True
            Return n
        End If
        If buffer(0) <> SOH Then Return -1
        If buffer.Count < 3 Then Return 0
        Dim len = buffer(1) + buffer(2) * 256
        If len < 2 Then Return -1
        If buffer.Count < len + 6 Then Return 0
        If buffer(len + 5) <> EOT Then Return -1
        Dim body = buffer.Skip(3).Take(len).ToArray()
        If (body.Sum(Function(b) CInt(b)) And &HFFFF) <> buffer(len + 3) + buffer(len + 4) * 256 Then Return -1
        Dim data = body.Skip(2).ToArray()
        Select Case body(1)
            Case 4
                ' Back to the other protocol: no reply.
                Active = False
            Case &HF4
                Answer(board, body, SubCommand(data))
            Case &H20
                Answer(board, body, FileImage(data))
            Case Else
                Answer(board, body, New Byte() {1})
        End Select
        Return len + 6
    End Function

    ''' <summary>Sends status + payload (reply(0) is the status).</summary>
    Private Sub Answer(board As BoardStandIn, request As Byte(), reply As Byte())
        Dim body As New List(Of Byte) From {request(0), request(1)}
        body.AddRange(reply)
        Dim sum = body.Sum(Function(b) CInt(b)) And &HFFFF
        Dim frame As New List(Of Byte) From {SOH, CByte(body.Count Mod 256), CByte(body.Count \ 256)}
        frame.AddRange(body)
        frame.AddRange({CByte(sum Mod 256), CByte(sum \ 256), EOT})
        board.Send(frame.ToArray())
    End Sub

    Private Shared Function Ok(Optional payload As IEnumerable(Of Byte) = Nothing) As Byte()
        Return New Byte() {0}.Concat(If(payload, {})).ToArray()
    End Function

    Private Function SubCommand(d As Byte()) As Byte()
        Select Case d(0)
            Case 1, 9
                Dim store = If(d(0) = 1, Params, OutOfTable)
                Dim g = d(1) + d(2) * 256
                If Not store.ContainsKey(g) Then Return {1}
                Dim rec = store(g).Records()
                Dim page = d(3) + d(4) * 256
                If page = 0 Then Return Ok({CByte(rec.Length And &HFF), CByte((rec.Length >> 8) And &HFF), CByte(rec.Length >> 16), CByte(store(g).Width)})
                Return Ok(rec.Skip((page - 1) * (PacketSize - 9)).Take(PacketSize - 9))
            Case 3
                Dim g = d(1) + d(2) * 256
                If Not Params.ContainsKey(g) OrElse d.Length <> 4 + Params(g).Width Then Return {1}
                Dim v As Long = 0
                For i = Params(g).Width - 1 To 0 Step -1
                    v = v * 256 + d(4 + i)
                Next
                Params(g).Values(d(3)) = v
                Return Ok()
            Case 4
                Return Ok(Clock)
            Case 5
                Array.Copy(d, 1, Clock, 1, 7)
                Return Ok()
            Case 8
                Dim len = Languages.Max(Function(l) l.Length)
                Dim r As New List(Of Byte) From {CByte(Languages.Length), CByte(len)}
                For Each l In Languages
                    r.AddRange(Text.Encoding.ASCII.GetBytes(l.PadRight(len)))
                Next
                Return Ok(r)
            Case 12
                Return Tecnico(d)
        End Select
        Return {1}
    End Function

    ''' <summary>{12, 3, 0} status, {12, 3, 1} stop, {12, 3, 2, selection, pause} start, {12, 3, 3} reset counts, {12, 3, 4} reset alarms.</summary>
    Private Function Tecnico(d As Byte()) As Byte()
        If d.Length < 3 OrElse d(1) <> 3 Then Return {1}
        TecnicoCmd = d.Skip(1).ToArray()
        Select Case d(2)
            Case 0
                Return Ok({CByte(If(TestRunning, 1, 0)), AlarmPointer, CByte(TestCount Mod 256), CByte(TestCount \ 256)})
            Case 1
                TestRunning = False
            Case 2
                If d.Length < 5 Then Return {1}
                TestRunning = True
                TestSelection = d(3)
                TestCount += 1
            Case 3
                TestCount = 0
            Case 4
                AlarmPointer = 0
            Case Else
                Return {1}
        End Select
        Return Ok()
    End Function

    ''' <summary>
    ''' The parameter file image: {1, block} reads (block 0 is the header, bytes 30-31 the number of
    ''' blocks; then the group records), {2, 0, 0} is the status, {2, block, data} writes the image in
    ''' order; a block shorter than PacketSize - 3 ends it and the board takes its groups.
    ''' </summary>
    Private Function FileImage(d As Byte()) As Byte()
        If d.Length < 3 Then Return {1}
        Dim blk = d(1) + d(2) * 256
        Dim piece = PacketSize - 9
        If d(0) = 1 Then
            If blk = 0 Then
                Dim s As New List(Of Byte)
                For Each kv In Params
                    Dim rec = kv.Value.Records()
                    s.AddRange({CByte(kv.Value.Values.Count Mod 256), CByte(kv.Value.Values.Count \ 256), CByte(kv.Value.Width), CByte(kv.Key Mod 256), CByte(kv.Key \ 256)})
                    s.AddRange(rec)
                Next
                ReadBlocks = s.ToArray()
                Dim h = CType(Header.Clone(), Byte())
                Dim n = (ReadBlocks.Length + piece - 1) \ piece
                h(30) = CByte(n Mod 256)
                h(31) = CByte(n \ 256)
                Return Ok(h)
            End If
            If ReadBlocks Is Nothing Then Return {1}
            Return Ok(ReadBlocks.Skip((blk - 1) * piece).Take(piece))
        ElseIf d(0) = 2 Then
            If blk = 0 AndAlso d.Length = 3 Then
                Image.Clear()
                Dim h = CType(Header.Clone(), Byte())
                h(24) = CByte(PacketSize Mod 256)
                h(25) = CByte(PacketSize \ 256)
                Return Ok(h)
            End If
            Image.AddRange(d.Skip(3))
            If d.Length - 3 < PacketSize - 3 Then TakeImage(Image.ToArray())
            Return Ok()
        End If
        Return {1}
    End Function

    ''' <summary>Header (64 bytes), then per group [count LE16][width][group LE16] and its records.</summary>
    Public Sub TakeImage(img As Byte())
        If img.Length < 64 Then Exit Sub
        Array.Copy(img, Header, 64)
        Dim i = 64
        Do While i + 5 <= img.Length
            Dim count = img(i) + img(i + 1) * 256, width = img(i + 2), g = img(i + 3) + img(i + 4) * 256
            i += 5
            Dim grp As New Gruppo(width)
            For k = 1 To count
                Dim v As Long = 0
                For j = width - 1 To 0 Step -1
                    v = v * 256 + img(i + 1 + j)
                Next
                grp.Values(img(i)) = v
                i += 1 + width
            Next
            Params(g) = grp
        Loop
    End Sub
End Class
