' Board stand-in: the 16-bit-address protocol (005 MDIForm.Read, 006 Seriale Read/Write, 007 ReadS/
' WriteS, 008 Starttx, 009 ReadWrite.Read/Write).
'   Read:  [dev|(n-1)] ext addrLo addrHi sum        -> n bytes from memory, then their sum & FF
'   Write: [80|dev|(n-1)] ext addrLo addrHi data... sum -> stores the data, answers (sum * 2) & FF
' sum is the low byte of the sum of every byte before it. dev is the device (&H00, &H10 ... &H70),
' n - 1 the low nibble (1 to 16 bytes); ext is the unit byte (0 for the board itself, 008's slave
' units 1-3). Unit 0 always answers; another unit answers only when its memory is in the image (a
' slave that is not there stays silent). A frame with a wrong sum is not this protocol's: the board
' gives no answer.
Public Class Bus16
    Implements IProtocol

    Public Function Handle(buffer As List(Of Byte), board As BoardStandIn) As Integer Implements IProtocol.Handle
        Dim cmd = buffer(0)
        Dim n = (cmd And &HF) + 1
        Dim isWrite = (cmd And &H80) <> 0
        Dim length = If(isWrite, 5 + n, 5)
        If buffer.Count < length Then Return 0
        Dim sum = 0
        For i = 0 To length - 2
            sum += buffer(i)
        Next
        sum = sum And &HFF
        If sum <> buffer(length - 1) Then Return -1
        Dim key = buffer(1) * 256 + (cmd And &H70)
        If buffer(1) <> 0 AndAlso Not board.Memory.ContainsKey(key) Then Return length
        Dim mem = board.Mem(key)
        Dim addr = buffer(2) + buffer(3) * 256
        If isWrite Then
            For i = 0 To n - 1
                mem((addr + i) And &HFFFF) = buffer(4 + i)
            Next
            board.Send(New Byte() {CByte((sum * 2) And &HFF)})
        Else
            Dim reply(n) As Byte
            Dim dataSum = 0
            For i = 0 To n - 1
                reply(i) = mem((addr + i) And &HFFFF)
                dataSum += reply(i)
            Next
            reply(n) = CByte(dataSum And &HFF)
            board.Send(reply)
        End If
        Return length
    End Function
End Class
