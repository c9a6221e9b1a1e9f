' Board stand-in: WinGaia's (009) command cells, on top of the 16-bit protocol (Bus16, which answers
' every frame). The drink test, erase and I/O test commands are written to the command cell
' (entry 4035 at device &H50 address &H1804; the drink number to entry 4034, &H1803). A command
' makes the board busy: bit 1 of the status cell (entry 4041, &H1808) is set, and cleared again
' after the program has read that cell three times (the Dosi form polls it to re-enable its test
' buttons). The addresses are where WinGaia's W0506AA00.inx lays those entries.
Public Class Gaia
    Implements IProtocol

    Public Const Comando As Integer = &H1804
    Public Const Stato As Integer = &H1808
    Private ReadOnly Bus As New Bus16
    Private Busy As Integer

    Public Function Handle(buffer As List(Of Byte), board As BoardStandIn) As Integer Implements IProtocol.Handle
        If buffer.Count < 4 Then Return 0
        Dim cmd = buffer(0)
        Dim addr = buffer(2) + buffer(3) * 256
        Dim ours = buffer(1) = 0 AndAlso (cmd And &H70) = &H50
        Dim mem = board.Mem(&H50)
        If ours AndAlso (cmd And &H80) = 0 AndAlso addr = Stato AndAlso Busy > 0 Then
            Busy -= 1
            If Busy = 0 Then mem(Stato) = CByte(mem(Stato) And Not 2)
        End If
        Dim used = Bus.Handle(buffer, board)
        If used > 0 AndAlso ours AndAlso (cmd And &H80) <> 0 AndAlso addr = Comando Then
            Busy = 3
            mem(Stato) = CByte(mem(Stato) Or 2)
        End If
        Return used
    End Function
End Class
