' Board stand-in: WinGaia's (009) command cells, on top of the 16-bit protocol (Bus16, which answers
' every frame). The drink test, erase and I/O test commands are written to the command cell
' (entry 4035 at device &H50 address &H180E; the drink number to entry 4034, &H180D). A command
' makes the board busy: bit 1 of the status cell (entry 4041, &H1812) is set, and cleared again
' after the program has read that cell three times (the Dosi form polls it to re-enable its test
' buttons). The I/O test (FrmInOut): a step word written to entry 4881 (&H18D0) with any of its test
' bits 10-13 set (START TEST writes 15361) starts it, one without them (STOP TEST writes 1) ends it;
' the board shows the test running as 1 in entry 4873 (&H18CB). While it runs, the output word
' written to entry 4869 (&H18C4) sets the outputs, which the board reports in entry 4868 (&H18C0).
' The addresses are where WinGaia's W0506AA00.inx lays those entries.
Public Class Gaia
    Implements IProtocol

    Public Const Comando As Integer = &H180E
    Public Const Stato As Integer = &H1812
    Public Const Passo As Integer = &H18D0
    Public Const Prova As Integer = &H18CB
    Public Const UsciteScritte As Integer = &H18C4
    Public Const Uscite As Integer = &H18C0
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
        If used > 0 AndAlso ours AndAlso (cmd And &H80) <> 0 Then
            Select Case addr
                Case Comando
                    Busy = 3
                    mem(Stato) = CByte(mem(Stato) Or 2)
                Case Passo
                    ' Bits 10-13 of the step word are bits 2-5 of its high byte.
                    mem(Prova) = If((mem(Passo + 1) And &H3C) <> 0, CByte(1), CByte(0))
                Case UsciteScritte
                    If mem(Prova) = 1 Then Array.Copy(mem, UsciteScritte, mem, Uscite, 4)
            End Select
        End If
        Return used
    End Function
End Class
