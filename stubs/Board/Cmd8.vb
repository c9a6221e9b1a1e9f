' Board stand-in: the 8-bit command frames (006 Seriale Read(cmd)/ReadBlock/WriteBlock; 007 SendCommand).
'   Request: 60 LEN 00 CMD data(LEN) ckH ckL    ck = 16-bit sum of every byte before it, high byte first
'   Reply:   LEN 00 CMD ST data(LEN) ckH ckL     the same sum over the reply; ST = 0 done, &H30 refused
' A frame with a wrong sum is not this protocol's: the board gives no answer.
' CMD &H20 (006, the parameter block), by its first data byte:
'   &H10          MNE: the 32-byte board name
'   &H20          ANA: the 29-byte identity record ([0..3] data length big-endian, [4] HW rev << 4 |
'                 type high nibble, [5] type low byte, [6] SW rev, [22] write block size ...)
'   &H80 nH nL    ReadBlock: the 64 data bytes of block n
'   &H40 nH nL d  WriteBlock: stores d from block n on (blocks of ANA [22] bytes), answers no data
' They live in the memory image at key Key: ANA at 0, MNE at &H20, the data from &H100 on.
' Another command is added as one more Case of Answer's Select (e.g. 007's GetSlave, CMD 2).
Public Class Cmd8
    Implements IProtocol

    ''' <summary>The memory the parameter block commands read and write (device &H20).</summary>
    Public Const Key As Integer = &H20
    Public Const AddrANA As Integer = 0, LenANA As Integer = 29
    Public Const AddrMNE As Integer = &H20, LenMNE As Integer = 32
    Public Const AddrData As Integer = &H100

    Public Function Handle(buffer As List(Of Byte), board As BoardStandIn) As Integer Implements IProtocol.Handle
        If buffer(0) <> &H60 Then Return -1
        If buffer.Count < 2 Then Return 0
        Dim length = 4 + buffer(1) + 2
        If buffer.Count < length Then Return 0
        Dim sum = 0
        For i = 0 To length - 3
            sum += buffer(i)
        Next
        If (sum And &HFFFF) <> buffer(length - 2) * 256 + buffer(length - 1) Then Return -1
        Dim data = buffer.GetRange(4, buffer(1)).ToArray()
        Dim reply = Answer(buffer(3), data, board)
        Dim status As Byte = If(reply Is Nothing, &H30, 0)
        If reply Is Nothing Then reply = New Byte() {}
        Dim frame As New List(Of Byte) From {CByte(reply.Length), 0, buffer(3), status}
        frame.AddRange(reply)
        Dim ck = frame.Sum(Function(b) CInt(b)) And &HFFFF
        frame.Add(CByte(ck \ 256))
        frame.Add(CByte(ck And &HFF))
        board.Send(frame.ToArray())
        Return length
    End Function

    ''' <summary>The reply data of one command, or Nothing when the board refuses it.</summary>
    Private Function Answer(cmd As Byte, data As Byte(), board As BoardStandIn) As Byte()
        Dim m = board.Mem(Key)
        Select Case cmd
            Case &H20
                If data.Length = 0 Then Return Nothing
                Select Case data(0)
                    Case &H10
                        Return Slice(m, AddrMNE, LenMNE)
                    Case &H20
                        Return Slice(m, AddrANA, LenANA)
                    Case &H80
                        If data.Length <> 3 Then Return Nothing
                        Return Slice(m, AddrData + (data(1) * 256 + data(2)) * 64, 64)
                    Case &H40
                        If data.Length < 4 Then Return Nothing
                        Dim size = data.Length - 3
                        Dim addr = AddrData + (data(1) * 256 + data(2)) * m(AddrANA + 22)
                        If addr + size > m.Length Then Return Nothing
                        Array.Copy(data, 3, m, addr, size)
                        Return New Byte() {}
                End Select
            Case 2
                Return board.Find(Of Flash007)()?.Slave(data)
        End Select
        Return Nothing
    End Function

    Private Shared Function Slice(m As Byte(), addr As Integer, n As Integer) As Byte()
        If addr + n > m.Length Then Return Nothing
        Dim r(n - 1) As Byte
        Array.Copy(m, addr, r, 0, n)
        Return r
    End Function
End Class
