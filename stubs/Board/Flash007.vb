' Board stand-in: what 007 (UniversalFlash) speaks to a board, as one protocol. Register it alone
' (New BoardStandIn("flash007"), or --protocols=flash007): it answers the 16-bit reads and writes
' through Bus16 and the 60 frames through Cmd8, and before them the frames they can't tell apart
' from their own (the bootloader's).
'   ReadS/WriteS:  the 16-bit protocol (Bus16). A write that leaves "PrFl" at device 0 address 4, or
'                  "Pf" at &H68, starts the bootloader for the board itself (target 0).
'   SendCommand:   60 LEN 00 02 data ckH ckL, answered by Cmd8, whose CMD 2 asks Slave below:
'                  data {1}:    the slave list, 4 bytes a slave (Slaves: id low, rev << 4 | id high, 0,
'                               code)
'                  data {2, n}: selects slave n (its code, or its 1-based place when its code is 0);
'                               after the answer the board sends &HAA and starts the bootloader for
'                               that slave (target n)
'   Bootloader:    FF hdr 00 ck      new block: page hdr of the target               -> 4F
'                  m m               erase the 16K sub-blocks set in mask m to FF     -> 4F 4F
'                  lo hi 80 ck       the next 128-byte packet goes at hi*256+lo       -> 4F
'                  128 bytes, sum    stored in the page                               -> 4F 4F
'                  00 00 00 00       end: back to the 16-bit protocol                 -> 4F
'                  ck is the low byte of the sum of the bytes before it; a wrong one gets 45.
' Flash(target * 256 + hdr) is the 64 KB page as programmed (FF where nothing was written).
Public Class Flash007
    Implements IProtocol

    Public ReadOnly Slaves As New List(Of Byte())
    Public ReadOnly Flash As New Dictionary(Of Integer, Byte())
    Public Boot As Boolean
    Private ReadOnly Bus As New Bus16
    Private ReadOnly Cmd As New Cmd8
    Private Target, Page, Addr As Integer
    Private Expect As String = "cmd"

    Public Function Pages(target As Integer, hdr As Integer) As Byte()
        SyncLock Flash
            Dim key = target * 256 + hdr
            If Not Flash.ContainsKey(key) Then Flash(key) = Enumerable.Repeat(CByte(&HFF), 65536).ToArray()
            Return Flash(key)
        End SyncLock
    End Function

    Public Function Handle(buffer As List(Of Byte), board As BoardStandIn) As Integer Implements IProtocol.Handle
        If Boot Then Return Bootloader(buffer, board)
        If buffer(0) = &H60 Then
            Dim used = Cmd.Handle(buffer, board)
            ' A slave select that was answered as done: that slave's bootloader takes over.
            If used > 0 AndAlso buffer(1) = 2 AndAlso buffer(3) = 2 AndAlso buffer(4) = 2 AndAlso Slave({2, buffer(5)}) IsNot Nothing Then
                board.Send(New Byte() {&HAA})
                StartBoot(buffer(5))
            End If
            If used <> -1 Then Return used
        End If

        Dim n = Bus.Handle(buffer, board)
        If n > 0 AndAlso (buffer(0) And &H80) <> 0 Then
            Dim m = board.Mem(0)
            If m(4) = &H50 AndAlso m(5) = &H72 AndAlso m(6) = &H46 AndAlso m(7) = &H6C Then
                Array.Clear(m, 4, 4)
                StartBoot(0)
            ElseIf m(&H68) = &H50 AndAlso m(&H69) = &H66 Then
                Array.Clear(m, &H68, 2)
                StartBoot(0)
            End If
        End If
        Return n
    End Function

    Private Sub StartBoot(t As Integer)
        Target = t
        Expect = "cmd"
        Boot = True
    End Sub

    ''' <summary>CMD 2 of the 60 frames (asked by Cmd8): the slave list, or an empty answer to a
    ''' select of a slave that is there; Nothing refuses.</summary>
    Public Function Slave(data As Byte()) As Byte()
        If data.Length = 1 AndAlso data(0) = 1 Then Return Slaves.SelectMany(Function(x) x).ToArray()
        If data.Length = 2 AndAlso data(0) = 2 Then
            For i = 0 To Slaves.Count - 1
                If If(Slaves(i)(3) <> 0, Slaves(i)(3), i + 1) = data(1) Then Return New Byte() {}
            Next
        End If
        Return Nothing
    End Function

    Private Function Bootloader(buffer As List(Of Byte), board As BoardStandIn) As Integer
        Select Case Expect
            Case "erase"
                If buffer.Count < 2 Then Return 0
                If buffer(0) <> buffer(1) Then Return -1
                Dim p = Pages(Target, Page)
                For n = 0 To 3
                    If (buffer(0) And (1 << n)) <> 0 Then
                        For a = n * &H4000 To n * &H4000 + &H3FFF
                            p(a) = &HFF
                        Next
                    End If
                Next
                Expect = "cmd"
                board.Send(New Byte() {&H4F, &H4F})
                Return 2
            Case "data"
                If buffer.Count < 129 Then Return 0
                Expect = "cmd"
                Dim sum = 0
                For i = 0 To 127
                    sum += buffer(i)
                Next
                If (sum And &HFF) <> buffer(128) Then
                    board.Send(New Byte() {&H45, &H45})
                Else
                    Dim p = Pages(Target, Page)
                    For i = 0 To 127
                        p((Addr + i) And &HFFFF) = buffer(i)
                    Next
                    board.Send(New Byte() {&H4F, &H4F})
                End If
                Return 129
        End Select
        If buffer.Count < 4 Then Return 0
        Dim ck = (CInt(buffer(0)) + buffer(1) + buffer(2)) And &HFF
        If buffer(0) = 0 AndAlso buffer(1) = 0 AndAlso buffer(2) = 0 AndAlso buffer(3) = 0 Then
            Boot = False
        ElseIf buffer(3) <> ck Then
            board.Send(New Byte() {&H45})
            Return 4
        ElseIf buffer(0) = &HFF AndAlso buffer(2) = 0 Then
            Page = buffer(1)
            Expect = "erase"
        ElseIf buffer(2) = &H80 Then
            Addr = buffer(0) + buffer(1) * 256
            Expect = "data"
        Else
            Return -1
        End If
        board.Send(New Byte() {&H4F})
        Return 4
    End Function
End Class
