''' <summary>
''' Copies the in-memory EEPROM image DatiEeprom to the board over FrmSeriale's serial port, showing
''' progress as it goes. On load it closes every other open form except the main, serial and writing
''' forms, locks the main menu, and starts Timer1 so the transfer begins only after the form is
''' shown. The tick handler runs WriteBoard once, then restores the menus and closes the form.
''' WriteBoard pauses FrmSeriale's polling timers and sets Saving around four WriteEEpromData calls.
''' Each call sends 16-byte blocks and then single bytes, waiting for a one-byte checksum reply
''' after every packet.
''' </summary>
Public Class FrmWriting

    Const DEV_BRILANIX_EEPROM As Integer = &H50        'Command for Addr Eeprom
    Const DEV_BRILANIX_BOARD As Integer = &H10        'Command for Board
    Private Sub Writing_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Static i As Integer
        Dim CurrentForms(50) As Object
        Dim _Form As Object

        ' Forms are first copied into an array so that closing them does not change OpenForms
        ' while it is being enumerated.
        For Each f As Form In My.Application.OpenForms
            i = i + 1
            CurrentForms(i) = f
        Next

        '--- Child visibles (other that frmMain) ---

        For J As Object = 1 To i
            _Form = CType(CurrentForms(J), Form)
            Select Case _Form.Name
                ' Forms with these names stay open; every other open form is closed.
                Case "MDIForm", "FrmSeriale", "FrmWriting"
                Case Else
                    _Form.close()
            End Select
        Next J

        '-------------------------------------------------------

        MDIForm.MenuStrip1.Enabled = False

        ' Starting the timer here, instead of writing directly, lets Load finish and the form
        ' paint before the blocking transfer starts.
        Timer1.Enabled = True


    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Disabled first so the tick fires only once, since WriteBoard keeps pumping messages
        ' through DoEvents.
        Timer1.Enabled = False

        WriteBoard()

        MDIForm.MenuStrip1.Enabled = True
        ' After a write, the write item stays disabled while the graph, counter and sales-data
        ' items become available.
        MDIForm.smnuWriteBoard.Enabled = False
        MDIForm.smnuGrafico.Enabled = True
        MDIForm.smnuDecontatori.Enabled = True
        MDIForm.smnuDatiVendita.Enabled = True
        Me.Close()

    End Sub

    Private Sub WriteBoard()

        ' With a threshold of 100, DataReceived does not fire for these short replies while
        ' writing. It is set back to 1 afterwards.
        ' FrmSeriale.SerialPort1.ReceivedBytesThreshold = 100: left out, Mono's SerialPort does not implement it (Saving holds DataReceived off meanwhile)
        Saving = True
        ' Both FrmSeriale timers are stopped so they do not use the port while packets are
        ' exchanged; only Timer1 is restarted at the end.
        FrmSeriale.Timer1.Stop()
        FrmSeriale.Timer6.Stop()


        'Write Eeprom 
        WriteEEpromData(&H0, 120, 15)
        ' Each call takes a start address, a count of 16-byte blocks and a count of single bytes.
        ' For example, this one writes 12 blocks covering &H9B0 to &HA6F, then 15 single bytes
        ' from &HA71 to &HA7F.
        WriteEEpromData(&H9B0, 12, 15)
        WriteEEpromData(&HC00, 47, 15)
        WriteEEpromData(&H1370, 496, 15)


        Saving = False
        ' FrmSeriale.SerialPort1.ReceivedBytesThreshold = 1: left out, Mono's SerialPort does not implement it (Saving holds DataReceived off meanwhile)
        FrmSeriale.Timer1.Start()

    End Sub

    Private Sub WriteEEpromData(ByVal Addr As Object, ByVal Nint As Object, ByVal Nint1 As Object)

        Dim Command As Integer
        Dim AddrLow, AddrHi As Byte
        Dim x2 As Integer
        Dim bytcmd(100) As Byte
        Dim ReadBuf(100) As Byte
        Dim ReadBufStr(100) As String
        Dim SendStr As String
        Dim ReadBufAsc As Object
        Dim TimeStart, TimeCurr As Single
        Dim npti As Integer
        Dim bytread As Object

        Try

            FrmSeriale.SerialPort1.DiscardInBuffer()                'Ripulisce il buffer di input della seriale
            FrmSeriale.SerialPort1.DiscardOutBuffer()               'Ripulisce il buffer di output della seriale


            '-----------------------------------------------
            '--------------Write Eeprom-------------------------
            '-----------------------------------------------
            For n7 As Integer = 1 To Nint


                ' The address is split into two bytes: &H9B0 gives AddrLow &HB0 and AddrHi &H09.
                AddrLow = Addr And &HFF
                AddrHi = Addr \ 256
                Command = &HDF
                ' The checksum starts as the byte sum of command and address, modulo 256. For
                ' &H9B0 this is (&HDF + &HB0 + &H09) And &HFF = &H98, and the 16 data bytes are
                ' then added the same way.
                x2 = (Command + AddrLow + AddrHi) And &HFF


                For n8 As Integer = 0 To 15
                    x2 = (x2 + DatiEeprom(n8 + Addr)) And &HFF
                Next n8

                ' Block packet layout is command, a zero byte, low and high address, 16 data bytes
                ' and the checksum, 21 bytes in all.
                SendStr = Chr(Command) & vbNullChar & Chr(AddrLow) & Chr(AddrHi)

                For n9 As Integer = 0 To 15
                    SendStr = SendStr & Chr(DatiEeprom(n9 + Addr))
                Next n9

                SendStr = SendStr & Chr(x2)

                npti = Len(SendStr)

                For n2 As Integer = 0 To npti - 1
                    ' The string is turned back into bytes one character at a time for the
                    ' byte-array Write.
                    bytcmd(n2) = Asc(Mid$(SendStr, n2 + 1, 1))
                Next n2

                puntatore = 0

                FrmSeriale.SerialPort1.Write(bytcmd, 0, Len(SendStr))


                ' Wait While com port round buffer input is empty.
                TimeStart = Timer + 2
                ' Busy-waits up to two seconds of Timer (seconds since midnight) for the first
                ' reply byte, pumping UI messages meanwhile.
                Do
                    Application.DoEvents()
                    TimeCurr = Timer
                Loop Until FrmSeriale.SerialPort1.BytesToRead >= 1 Or TimeCurr > TimeStart

                If TimeCurr > TimeStart Then
                    MsgBox(" Communication Error ", MsgBoxStyle.Critical)
                    ' Exit Sub returns to WriteBoard, which goes on to its next WriteEEpromData
                    ' call.
                    Exit Sub
                End If

                bytread = FrmSeriale.SerialPort1.Read(ReadBuf, puntatore, FrmSeriale.SerialPort1.BytesToRead)

                puntatore = puntatore + bytread

                ' Buffers are cleared after each read so leftover reply bytes are not taken as the
                ' next packet's reply.
                FrmSeriale.SerialPort1.DiscardInBuffer()                'Ripulisce il buffer di input della seriale
                FrmSeriale.SerialPort1.DiscardOutBuffer()               'Ripulisce il buffer di output della seriale

                ' Select a variabile bytread, if 1 convert to Character else execute other instructions
                Select Case bytread

                    Case 1
                        ReturnStr = Chr(CType(ReadBuf(0), String))

                    Case 2
                        ReturnStr = Chr(CType(ReadBuf(0), String)) & Chr(CType(ReadBuf(1), String))

                    Case 3
                        ReturnStr = Chr(CType(ReadBuf(0), String)) & Chr(CType(ReadBuf(1), String)) & Chr(CType(ReadBuf(2), String))

                    Case 4
                        ReturnStr = Chr(CType(ReadBuf(0), String)) & Chr(CType(ReadBuf(1), String)) & Chr(CType(ReadBuf(2), String)) & Chr(CType(ReadBuf(3), String))
                End Select

                ' Asc reads only the first character, so only the first reply byte is checked.
                ReadBufAsc = Asc(ReturnStr)

                ' The board must answer with twice the checksum modulo 256: if x2 is &H98, the
                ' expected reply is &H130 And &HFF = &H30.
                If ReadBufAsc <> ((x2 * 2) And &HFF) Then MsgBox("Checksum Error", MsgBoxStyle.Critical) : Exit Sub

                ' Progress restarts for every call; block 60 of 120 shows 50.
                ProgressBar1.Value = ((n7 * 100) \ Nint)

                Addr = Addr + 16
            Next n7

            If Nint1 <> 0 Then
                ' After the block loop Addr is one past the last block, and the first single byte
                ' written is one further on. In the first call the blocks end at &H77F, Addr
                ' becomes &H780, and the single bytes cover &H781 to &H78F.
                Addr = Addr + 1

                For n7 As Integer = 1 To Nint1


                    AddrLow = Addr And &HFF
                    AddrHi = Addr \ 256
                    Command = &HD0
                    x2 = (Command + AddrLow + AddrHi + DatiEeprom(Addr)) And &HFF

                    ' The single-byte packet is command, zero byte, address low and high, the data
                    ' byte and the checksum, six bytes in all; the checksum sum includes the data
                    ' byte.
                    SendStr = Chr(Command) & vbNullChar & Chr(AddrLow) & Chr(AddrHi) & Chr(DatiEeprom(Addr)) & Chr(x2)

                    npti = Len(SendStr)

                    For n2 As Integer = 0 To npti - 1
                        bytcmd(n2) = Asc(Mid$(SendStr, n2 + 1, 1))
                    Next n2

                    puntatore = 0
                    FrmSeriale.SerialPort1.Write(bytcmd, 0, Len(SendStr))

                    ' Wait While com port round buffer input is empty.
                    TimeStart = Timer + 3
                    ' The single-byte reply is awaited for up to three seconds rather than two.
                    Do
                        Application.DoEvents()
                        TimeCurr = Timer
                    Loop Until FrmSeriale.SerialPort1.BytesToRead >= 1 Or TimeCurr > TimeStart


                    If TimeCurr > TimeStart Then
                        MsgBox(" Communication Error ", MsgBoxStyle.Critical)
                        Exit Sub
                    End If

                    bytread = FrmSeriale.SerialPort1.Read(ReadBuf, puntatore, FrmSeriale.SerialPort1.BytesToRead)

                    puntatore = puntatore + bytread

                    FrmSeriale.SerialPort1.DiscardInBuffer()                'Ripulisce il buffer di input della seriale
                    FrmSeriale.SerialPort1.DiscardOutBuffer()               'Ripulisce il buffer di output della seriale

                    ' Select a variabile bytread, if 1 convert to Character else execute other instructions
                    Select Case bytread

                        Case 1
                            ReturnStr = Chr(CType(ReadBuf(0), String))

                        Case 2
                            ReturnStr = Chr(CType(ReadBuf(0), String)) & Chr(CType(ReadBuf(1), String))

                        Case 3
                            ReturnStr = Chr(CType(ReadBuf(0), String)) & Chr(CType(ReadBuf(1), String)) & Chr(CType(ReadBuf(2), String))

                        Case 4
                            ReturnStr = Chr(CType(ReadBuf(0), String)) & Chr(CType(ReadBuf(1), String)) & Chr(CType(ReadBuf(2), String)) & Chr(CType(ReadBuf(3), String))
                    End Select

                    ReadBufAsc = Asc(ReturnStr)

                    If ReadBufAsc <> ((x2 * 2) And &HFF) Then MsgBox("Checksum Error", MsgBoxStyle.Critical) : Exit Sub
                    Addr = Addr + 1
                Next n7

            End If


        Catch ex As Exception
            ' Any exception during the transfer shows its message and closes this form.
            MsgBox(" Communication Error " & ex.Message, MsgBoxStyle.Critical)
            Me.Close()
        End Try


    End Sub

   
End Class
