' Board stand-in: the framed protocol of ObsaRa (010).
'   request  01 | LEN lo | LEN hi | ADDR | CMD | DATA... | CHK lo | CHK hi | 04
'            LEN = 2 + data length, CHK = 16-bit sum of ADDR, CMD and DATA
'   reply    01 | LEN lo | LEN hi | ADDR | CMD | STATUS | PAYLOAD... | CHK lo | CHK hi | 04
'            LEN = 3 + payload length, CHK = 16-bit sum of ADDR, CMD, STATUS and PAYLOAD
' and the raw protocol-change bytes AA 30 0C 08 45 00 (no reply), and CMD 04 {00} (back to the
' other protocol, no reply).
' Memory (board.Mem), set by the image file or a test; a key that neither sets holds the board as
' delivered (see Memoria):
'   key &H20  the status that CMD 20 reports, 64 bytes: 18 = 1, 20-21 = board 581 LE, 22 = beta
'             level, 23 = 4, 24-25 = packet size LE (the program's DimBuffer), 27 = 0
'   key 1     the parameter groups (CMD F4 sub-commands 1 read, 3 write; CMD 20 the file image)
'   key 9     the out-of-table groups (sub-command 9: statistics, alarm records 1E/0D/0C)
' Groups lie as in the parameter file: [count LE16][width][group LE16], then count x [ID][value LE,
' width bytes]; a width of 0 ends them. The image line "9 0000 01 00 04 18 00 00 E8 03 00 00" gives
' out-of-table group &H18 one ID, 0, holding 1000. Reads page a group's records in pieces of the
' packet size - 9; a write changes a value in place (an ID the group lacks is refused, status 1).
' Also kept: the clock (sub-commands 4/5), the language list (8) and the technician state (12).
Public Class ObsaRaProtocol
    Implements IProtocol

    Public Const SOH As Byte = 1, EOT As Byte = 4
    Public Const StatusKey As Integer = &H20, ParamsKey As Integer = 1, OutOfTableKey As Integer = 9
    Public Shared ReadOnly CambioProtocollo As Byte() = {&HAA, &H30, &HC, &H8, &H45, &H0}

    ''' <summary>Clock: flags (bit 1 = RTC present), sec, min, hour, weekday 1-7, day, month, year-2000.</summary>
    Public Clock As Byte() = {2, 0, 0, 12, 1, 1, 1, 24}
    Public Languages As String() = {"ITA", "ENG"}
    ''' <summary>Technician: the last command {3, n, ...} and the test dispense state.</summary>
    Public TecnicoCmd As Byte() = {}
    Public TestRunning As Boolean, TestSelection As Byte, TestCount As Integer, AlarmPointer As Byte
    ''' <summary>Protocol-change sequences received, and whether the board is in this protocol.</summary>
    Public Changes As Integer, Active As Boolean = True
    ''' <summary>The parameter file image of a Write board in progress.</summary>
    Private Image As New List(Of Byte)

    ''' <summary>
    ''' The memory at key. One that neither the image nor a test has set holds the board as
    ''' delivered: the status of board 581 with packet size 64; groups 0-29 with IDs 0-255 at 0
    ''' (four-byte words in 27 and 28); out-of-table groups 18-29 with IDs 0-91.
    ''' </summary>
    Public Shared Function Memoria(board As BoardStandIn, key As Integer) As Byte()
        SyncLock board.Memory
            If Not board.Memory.ContainsKey(key) Then
                Dim m = board.Mem(key)
                If key = StatusKey Then
                    m(18) = 1 : m(20) = 581 Mod 256 : m(21) = 581 \ 256 : m(23) = 4 : m(24) = 64
                ElseIf key = ParamsKey Then
                    For g = 0 To 29
                        Aggiungi(m, g, If(g = 27 OrElse g = 28, 4, 2), 256)
                    Next
                Else
                    For g = 18 To 29
                        Aggiungi(m, g, 4, 92)
                    Next
                End If
            End If
            Return board.Mem(key)
        End SyncLock
    End Function

    ''' <summary>Adds group g to the end of the groups m: width w, IDs 0 to n - 1, each at 0.</summary>
    Private Shared Sub Aggiungi(m As Byte(), g As Integer, w As Integer, n As Integer)
        Dim i = Trova(m, -1)
        m(i) = CByte(n Mod 256) : m(i + 1) = CByte(n \ 256) : m(i + 2) = CByte(w) : m(i + 3) = CByte(g)
        For id = 0 To n - 1
            m(i + 5 + id * (1 + w)) = CByte(id)
        Next
    End Sub

    ''' <summary>Where group g's head lies in the groups m; where they end when g is not there (-1 finds the end).</summary>
    Public Shared Function Trova(m As Byte(), g As Integer) As Integer
        Dim i = 0
        Do While m(i + 2) <> 0 AndAlso m(i + 3) + m(i + 4) * 256 <> g
            i += 5 + (m(i) + m(i + 1) * 256) * (1 + m(i + 2))
        Loop
        Return i
    End Function

    ''' <summary>Where the value of ID id of group g lies in the groups m, or -1.</summary>
    Public Shared Function Posto(m As Byte(), g As Integer, id As Integer) As Integer
        Dim i = Trova(m, g), w = m(i + 2)
        If w = 0 Then Return -1
        For r = i + 5 To i + 4 + (m(i) + m(i + 1) * 256) * (1 + w) Step 1 + w
            If m(r) = id Then Return r + 1
        Next
        Return -1
    End Function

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
                Answer(board, body, SubCommand(data, board))
            Case &H20
                Answer(board, body, FileImage(data, board))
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

    Private Function SubCommand(d As Byte(), board As BoardStandIn) As Byte()
        Select Case d(0)
            Case 1, 9
                Dim m = Memoria(board, If(d(0) = 1, ParamsKey, OutOfTableKey)), stato = Memoria(board, StatusKey)
                Dim i = Trova(m, d(1) + d(2) * 256), w = m(i + 2)
                If w = 0 Then Return {1}
                Dim n = (m(i) + m(i + 1) * 256) * (1 + w), page = d(3) + d(4) * 256
                If page = 0 Then Return Ok({CByte(n And &HFF), CByte(n >> 8), 0, w})
                Dim piece = stato(24) + stato(25) * 256 - 9
                Return Ok(m.Skip(i + 5).Take(n).Skip((page - 1) * piece).Take(piece))
            Case 3
                Dim m = Memoria(board, ParamsKey), g = d(1) + d(2) * 256, w = m(Trova(m, g) + 2)
                Dim p = If(w > 0 AndAlso d.Length = 4 + w, Posto(m, g, d(3)), -1)
                If p < 0 Then Return {1}
                Array.Copy(d, 4, m, p, w)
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
    ''' The parameter file image: {1, block} reads (block 0 is the status with the number of blocks
    ''' in bytes 30-31; then the groups), {2, 0, 0} is the status, {2, block, data} writes the image
    ''' in order; a block shorter than the packet size - 3 ends it and the board takes its groups.
    ''' </summary>
    Private Function FileImage(d As Byte(), board As BoardStandIn) As Byte()
        If d.Length < 3 Then Return {1}
        Dim blk = d(1) + d(2) * 256, stato = Memoria(board, StatusKey), m = Memoria(board, ParamsKey)
        Dim size = stato(24) + stato(25) * 256, piece = size - 9
        If d(0) = 1 Then
            Dim fine = Trova(m, -1)
            If blk > 0 Then Return Ok(m.Take(fine).Skip((blk - 1) * piece).Take(piece))
            Dim h = stato.Take(64).ToArray()
            h(30) = CByte(((fine + piece - 1) \ piece) Mod 256)
            h(31) = CByte(((fine + piece - 1) \ piece) \ 256)
            Return Ok(h)
        ElseIf d(0) = 2 Then
            If blk = 0 AndAlso d.Length = 3 Then
                Image.Clear()
                Return Ok(stato.Take(64))
            End If
            Image.AddRange(d.Skip(3))
            If d.Length - 3 < size - 3 Then TakeImage(m, Image.Skip(64).Concat(New Byte(4) {}).ToArray())
            Return Ok()
        End If
        Return {1}
    End Function

    ''' <summary>
    ''' Takes the groups of a parameter file (new, ended by a width of 0) into the groups m: they
    ''' replace the board's groups of the same numbers, the others stay. The status stays the board's.
    ''' </summary>
    Private Shared Sub TakeImage(m As Byte(), nuovi As Byte())
        Dim tenuti As New List(Of Byte), i = 0
        Do While m(i + 2) <> 0
            Dim n = 5 + (m(i) + m(i + 1) * 256) * (1 + m(i + 2))
            If nuovi(Trova(nuovi, m(i + 3) + m(i + 4) * 256) + 2) = 0 Then tenuti.AddRange(m.Skip(i).Take(n))
            i += n
        Loop
        Array.Clear(m, 0, m.Length)
        nuovi.Take(Trova(nuovi, -1)).Concat(tenuti).ToArray().CopyTo(m, 0)
    End Sub
End Class
