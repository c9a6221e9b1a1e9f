Imports System.IO

Module Seriale

    Public Function OpenSconf() As Boolean

        Dim C1, C2, C3 As String
        Dim E1, E2, E3, E4 As String
        Dim Ctrl1, Ctrl2 As String
        Dim i, Riga, Riga2 As Object
        Dim y As String
        Dim S2, fname1 As String
        Dim FF As Object
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)

        ' From here on any runtime error jumps to open_error, which names the file held in fname1
        ' at that moment and ends the program.
        On Error GoTo open_error
        ' If an open error occurs, then jump to open_error
        y = " "

        ' File name is stored in the variable fname1
        fname1 = "W" & Right("0000" & LTrim(Str(506)), 4) & ".inx"

        ' y is one character long, so each FileGet in Binary mode reads a single byte; a record is
        ' five bytes, so for example a 100-byte file yields 20 records.
        i = FileLen(fname1)
        i = i / 5
        FF = FreeFile()
        Addmax = 0
        FileOpen(FF, fname1, OpenMode.Binary, OpenAccess.Read, OpenShare.LockRead)

        For Riga = 1 To i      'count the lines 

            FileGet(FF, y) : C1 = (y) 'istruzione
            FileGet(FF, y) : C2 = (y) 'low address
            FileGet(FF, y) : C3 = (y) 'high address
            FileGet(FF, y) : E2 = (y) 'off command
            FileGet(FF, y) : E3 = (y) 'off complement command
            Addmax = Addmax + 1
            ' Addinf is filled from index 1, and each entry uses the Addloop layout with zero
            ' counters, flags and data, so InfoBoard can read address, command and unit from the
            ' same positions.
            Addinf(Addmax) = C1 & C2 & C3 & E2 & Chr(0) & Chr(0) & E3 & Chr(0) & Chr(0) & Chr(0) & Chr(0)

        Next
        FileClose(FF)

        ' In demo mode or when offline, the identity is fixed to the values ControllaValori
        ' accepts, so the loop file loaded below is W0506AA00.inx.
        If Demo Or Not Connect Then
            ErroreSeriale = False


            CSch = 506
            Ver = 0
            rev = 0
            CCli = 18
        Else
            ' A failed query closes the port, clears Connect and exits with the default False,
            ' leaving Addloop unloaded.
            If Not GetInfo() Then
                ErroreSeriale = True
                FrmSeriale.SerialPort1.Close()
                Connect = False
                Exit Function
            End If
            ErroreSeriale = False
            ControllaValori()
        End If

        fname1 = ""
        ' The loop file name encodes the identity: scheme number as four digits, Ver as a letter
        ' (0 is A, 1 is B) and rev as two digits; for example CSch 506, Ver 1, rev 3 gives
        ' W0506AB03.inx.
        S2 = "W" & Right("0000" & LTrim(Str(CSch)), 4) & "A" & Chr(Ver + 65) & Right("0" & LTrim(Str(rev)), 2)
        fname1 = S2 & ".inx"

        i = FileLen(fname1)
        ' Loop records are nine bytes long.
        i = i / 9

        Addmax = 0
        FF = FreeFile()

        FileOpen(FF, fname1, OpenMode.Binary, OpenAccess.Read, OpenShare.LockRead)

        For Riga2 = 1 To i      'count the lines 

            FileGet(FF, y) : C1 = (y) 'istruzione
            FileGet(FF, y) : C2 = (y) 'low address
            FileGet(FF, y) : C3 = (y) 'high address
            FileGet(FF, y) : E2 = (y) 'off command
            FileGet(FF, y) : E3 = (y) 'off complement command
            FileGet(FF, y) : E1 = (y) 'on command
            FileGet(FF, y) : E4 = (y) 'on complement command
            FileGet(FF, y) : Ctrl1 = (y) 'parola di controllo
            FileGet(FF, y) : Ctrl2 = (y) 'semaforo
            Addmax = Addmax + 1
            ' Positions 5 and 6 start at zero, so a freshly loaded entry has no requests and no
            ' flags and is not polled by Sloop until Ondat or Newdat sets flag bit 2.
            Addloop(Addmax) = C1 & C2 & C3 & E2 & Chr(0) & Chr(0) & E3 & E1 & E4 & Ctrl1 & Ctrl2

        Next
        FileClose(FF)
        ' Return True keeps execution from falling into open_error below.
        FrmSeriale.Timer2.Enabled = False
        Led(3)

        Return True
open_error:
        Dim msg As String
        Dim Risp As Object
        msg = fname1 & " not found !"
        Risp = MsgBox(msg, MsgBoxStyle.Critical, "ERROR")
        ' The End statement terminates the whole application, so a caller never receives False
        ' from a file error.
        FileClose(FF)

        End
    End Function

    Public Sub ControllaValori()
        Dim Res As String = ""
        Dim Res2 As Object

        ' Each failing check overwrites Res, so when several fail only the last message is shown;
        ' any mismatch ends the application.
        If CCli <> 18 Then Res = "Board" & vbLf & "Not Compatible"
        If CSch <> 506 Then Res = "Board Type" & vbLf & "Not Compatible"
        If Ver <> 0 Then Res = "Board Software" & vbLf & "Not Compatible"


        If Res <> "" Then
            Res2 = MsgBox(Res, MsgBoxStyle.Critical, "ERROR")
            End
        End If


    End Sub


    ''' <summary>
    ''' Reads six identity bytes, each with its own Addinf query: 10 revision, 11 version, 12 client
    ''' code, 13 and 14 the low and high byte of the scheme number, and 18 cRev. The first query
    ''' that fails makes the function return False.
    ''' </summary>
    Public Function GetInfo() As Boolean

        Dim Vech, Vecl As Object

        If InfoBoard(10) = False Then Return False
        Rev = Asc(Rdat)

        If InfoBoard(11) = False Then Return False
        Ver = Asc(Rdat)
        If InfoBoard(12) = False Then Return False
        CCli = Asc(Rdat)

        If InfoBoard(13) = False Then Return False
        Vecl = Asc(Rdat)
        If InfoBoard(14) = False Then Return False
        Vech = Asc(Rdat)

        If InfoBoard(18) = False Then Return False
        cRev = Asc(Rdat)
        ' Example: a high byte of 1 and a low byte of 250 give 1*256+250 = 506, the scheme number
        ' ControllaValori expects.
        CSch = Vech * 256 + Vecl

        Return True
    End Function
    ''' <summary>
    ''' Sends the Addinf query at index Ainf with no extra data (NUdat 0) and waits for Rdat;
    ''' returns True on a non-empty reply and False if the user cancels after repeated silence.
    ''' </summary>
    Public Function InfoBoard(ByVal Ainf As Integer) As Boolean
        ' Controllo01 is Static, so the count of empty replies carries over between calls; it is
        ' reset only when the retry prompt appears.
        Static Controllo01 As Byte
        Dim Stringa As String
        Dim C1, C2, C3 As String
        Dim Risp As Object
Inizio:
        Stringa = Addinf(Ainf)

        C1 = Microsoft.VisualBasic.Mid(Stringa, 1, 1)
        C2 = Microsoft.VisualBasic.Mid(Stringa, 2, 1)
        C3 = Microsoft.VisualBasic.Mid(Stringa, 3, 1)


        Tuni = Microsoft.VisualBasic.Mid(Stringa, 7, 1)
        Tcmd = C3
        TAddL = C2
        TAddH = C1
        ' Tdat carries the unit byte as a one-byte payload; Starttx sends it only when the command
        ' byte is 0x7F or higher.
        Tdat = Mid(Stringa, 7, 1)
        NUdat = 0
        Starttx()
        Rdat = ""
        ' Rdat and DataReceived are cleared after sending, so only a reply arriving during the
        ' wait below counts.
        DataReceived = False
        'Start Timeout Timer
        FrmSeriale.Timer5.Enabled = False
        ' Disabling and then enabling Timer5 restarts its interval; the wait ends when
        ' DataReceived is set or Timer5 is found disabled.
        FrmSeriale.Timer5.Enabled = True
Aspettadat:
        ' DoEvents keeps timer and serial events running during this busy wait.
        Application.DoEvents()
        If DataReceived Or Not FrmSeriale.Timer5.Enabled Then GoTo Elaborazione
        GoTo Aspettadat
Elaborazione:
        If Rdat = "" Then
            ' Controllo01 goes 0 to 1 to 2, so three empty attempts are made before the prompt;
            ' Retry resets it and allows three more.
            If Controllo01 <= 1 Then
                Controllo01 = Controllo01 + 1
                GoTo Inizio
            Else
                Controllo01 = 0
                Dim msgrisposta As String
                msgrisposta = "Board Not Ready" & vbLf & "Check serial !"
                Risp = MsgBox(msgrisposta, MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation, "Serial")
                Led(1)
                Led(2)
                Led(3)
                If Risp = DialogResult.Retry Then
                    FrmSeriale.Timer6.Enabled = False
                    FrmSeriale.Timer6.Stop()
                    GoTo Inizio
                End If
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Scans Addloop from Cntadd for the next entry with flag bit 2 set. Unless that entry's
    ''' countdown is still running, it sends the entry and enables Timer1; when the scan passes
    ''' Addmax it resets Cntadd to 0 and enables Timer1 without sending.
    ''' </summary>
    Public Sub Sloop()
Ripeti:
        Dim Stringa As String
        Dim C1, C2, C3 As String
        Dim Byteloop As Byte

        Dim Reg As Object
        Dim Regc As String
        Dim R2 As Object
        Stringa = Addloop(Cntadd)
        Reg = Asc(Mid$(Stringa, 6, 1))

        'gestione eeprom
        If Reg And 2 Then
            ' The high nibble at position 4 counts passes to skip and the low nibble is the reload
            ' value. Example: 0x33 becomes 0x23, then 0x13, then 0x03 without sending; at 0x03 it
            ' is reloaded to 0x33 and the entry is sent, so it goes out every fourth pass.
            R2 = Asc(Mid$(Stringa, 4, 1))
            If R2 <> 0 And ((Reg And 128) = 0) Then
                'Read (Not start)
                'mem stat temp
                If (R2 And 240) Then
                    'eeprom
                    R2 = R2 - 16

                    Mid(Stringa, 4) = Chr(R2)
                    ' Passing through the 23-character StringaFissa stores the entry padded with
                    ' spaces to that fixed width.
                    StringaFissa.Value = Stringa
                    Addloop(Cntadd) = StringaFissa.Value
                Else
                    Regc = Hex(R2)
                    ' Hex of a value below 16 is one digit, so repeating it copies the low nibble
                    ' into the high nibble; for example 3 becomes &H33.
                    R2 = Val("&H" & Left(Regc, 1) & Left(Regc, 1))
                    GoTo OK1
                End If
            Else
' This point is reached directly for a zero countdown or a pending write (flag bit 128), or
' through OK1 after a reload.
TimeOut:

                C1 = Microsoft.VisualBasic.Mid(Stringa, 1, 1)
                C2 = Microsoft.VisualBasic.Mid(Stringa, 2, 1)
                C3 = Microsoft.VisualBasic.Mid(Stringa, 3, 1)


                Byteloop = Asc(C3) And &HF
                ' The payload is the NUdat+1 bytes starting at position 8; for example a command
                ' low nibble of 1 sends positions 8 and 9.
                Tdat = Mid$(Stringa, 8, Byteloop + 1)

                Tuni = Mid$(Stringa, 7, 1)


                ' Flag bit 128 marks a write requested by Newdat. It becomes bit 7 of the command,
                ' which makes Starttx include the data, and it is cleared so the write is sent
                ' once.
                If Reg >= 128 Then
                    C3 = Chr(Asc(C3) Or 128)
                    Reg = Reg And 127
                End If

                Tcmd = C3
                TAddL = C2
                TAddH = C1
                NUdat = Asc(C3) And &HF

                Mid(Stringa, 6) = Chr(Reg)

                StringaFissa.Value = Stringa
                Addloop(Cntadd) = StringaFissa.Value
                Starttx()

                FrmSeriale.Timer1.Enabled = True
                Exit Sub
            End If
        End If

        Cntadd = Cntadd + 1
        ' On wrap the scan stops with Cntadd at 0 and Timer1 enabled, just as after a send.
        If Cntadd > Addmax Then Cntadd = 0 : FrmSeriale.Timer1.Enabled = True : Exit Sub
        GoTo Ripeti

' OK1 stores the reloaded countdown and then joins the send path at TimeOut.
OK1:
        Mid(Stringa, 4) = Chr(R2)
        StringaFissa.Value = Stringa
        Addloop(Cntadd) = StringaFissa.Value
        GoTo TimeOut

    End Sub


    ''' <summary>
    ''' Builds a frame from the shared fields Tcmd, Tuni, TAddL, TAddH and Tdat. It then writes the
    ''' frame to SerialPort1 or, in demo mode, answers itself by echoing Tdat into Rdat and calling
    ''' Tloop.
    ''' </summary>
    Public Sub Starttx()
        Dim Tx(100) As Byte
        Dim STX As String
        Dim num, Ncar, Ck, index As Object
        Dim i As Integer


        Try
            FrmSeriale.Timer3.Enabled = False
            ' Toggling Enabled restarts Timer3's interval for each frame.
            FrmSeriale.Timer3.Enabled = True

            Led(4)
            Led(5)

            ' Sbusy is cleared here and set again only by Tloop after a reply has been handled.
            Sbusy = False

            num = Asc(Tcmd)
            ' Tdat is cut to NUdat+1 bytes so the data and checksum match the length given in the
            ' command's low nibble.
            Tdat = Left(Tdat, NUdat + 1)

            ' The checksum is the low byte of the sum of command, unit and both address bytes, and
            ' commands of 0x7F or higher also add every data byte. Example: command 0x81, unit 1,
            ' address low 0x10, high 0 and data 05 00 give 0x92 + 5 = 0x97 in a 4 + 2 + 1 = 7-byte
            ' frame.
            TCk = (num + Asc(Tuni) + Asc(TAddL) + Asc(TAddH)) And &HFF
            If num < &H7F Then
                ' The short frame is command, unit, address low, address high and checksum, five
                ' bytes in all.
                STX = Tcmd & Tuni & TAddL & TAddH & Chr(TCk)
                Ncar = Len(STX)
                For index = 0 To Ncar - 1       'Prepare character string to the triggering of the DMC500 and send
                    Tx(index) = Asc(Mid$(STX, (index) + 1, 1))
                Next
            Else
                Dck = 0
                For i = 0 To NUdat
                    Dck = Dck + Asc(Mid$(Tdat, i + 1, 1))
                Next
                TCk = (TCk + Dck) And &HFF
                STX = Tcmd & Tuni & TAddL & TAddH & Tdat & Chr(TCk)
                Ncar = Len(STX)
                For ck = 0 To Ncar - 1       'Prepare character string to the triggering of the DMC500 and send
                    Tx(ck) = Asc(Mid$(STX, (ck) + 1, 1))
                Next
            End If


            If Demo Then
                FrmSeriale.Timer4.Enabled = False
                FrmSeriale.Timer4.Enabled = True
                Led(5)
                Led(3)
                ' Demo mode skips the port: the sent data comes back as the reply and is processed
                ' at once.
                Rdat = Tdat : Tloop()


            Else
                'SERIAL
                FrmSeriale.Timer2.Enabled = True

                puntatore = 0

                ' With the port closed nothing is sent and Timer6 is not started, while Timer2
                ' stays enabled.
                If FrmSeriale.SerialPort1.IsOpen = False Then Exit Sub
                FrmSeriale.Timer6.Enabled = True
                FrmSeriale.Timer6.Start()
                Try
                    ' Only Len(STX) bytes of the 101-byte Tx buffer are written; an IOException
                    ' ends the send without a message.
                    FrmSeriale.SerialPort1.Write(Tx, 0, Len(STX))
                Catch serr As IOException
                    Exit Sub
                End Try
            End If

        Catch
            ' Any other exception while building or sending still starts Timer6.
            FrmSeriale.Timer6.Enabled = True
            FrmSeriale.Timer6.Start()


        End Try

    End Sub

    ''' <summary>
    ''' Offline, shows the entry's value read from the DatiEeprom image. Connected, it adds one
    ''' request to the entry and sets flag bits 2 and 4 so Sloop polls it; Offdat undoes this.
    ''' </summary>
    Public Sub Ondat(Nadd As Object)

        Dim Caddr, Reg As Object
        Dim Regc As String
        Dim Num1, Num2, Num3, Num4 As Object
        Dim DatoFinale As String


        If Not Connect Then

            Addr = GetAddr(Nadd)

            Regc = Hex(Asc(Microsoft.VisualBasic.Mid(Addloop(Nadd), 3, 1)))
            ' NByte is the last hex digit of the command byte, that is, its low nibble, giving the
            ' size minus one; for example command 0x12 reads three bytes, Addr to Addr+2.
            NByte = Val("&H" & Mid$(Regc, Len(Regc), 1))

            Select Case NByte

                Case 0  '1 byte

                    ' Bytes are joined as characters in address order for SendDato to combine.
                    Num1 = Chr(DatiEeprom(Addr))
                    DatoFinale = (Num1)

                Case 1  '2 byte

                    Num1 = Chr(DatiEeprom(Addr))
                    Num2 = Chr(DatiEeprom(Addr + 1))
                    DatoFinale = (Num1) & (Num2)


                Case 2  '3 byte
                    Num1 = Chr(DatiEeprom(Addr))
                    Num2 = Chr(DatiEeprom(Addr + 1))
                    Num3 = Chr(DatiEeprom(Addr + 2))

                    DatoFinale = (Num1) & (Num2) & (Num3)

                Case 3  '4 byte

                    Num1 = Chr(DatiEeprom(Addr))
                    Num2 = Chr(DatiEeprom(Addr + 1))
                    Num3 = Chr(DatiEeprom(Addr + 2))
                    Num4 = Chr(DatiEeprom(Addr + 3))

                    DatoFinale = (Num1) & (Num2) & (Num3) & (Num4)
            End Select

            SendDato(Nadd, DatoFinale)

        ElseIf Connect Then

            ' Addloop is filled from index 1, so Nadd 0 reaches Stop.
            If Nadd = 0 Then Stop

            'parola di valutazione
            Dim STWL As String = "                       "

            STWL = Addloop(Nadd) ' stringa addloop

            Caddr = Asc(Mid$(STWL, 5, 1))
            Reg = Asc(Mid$(STWL, 6, 1))

            ' Bits 2 and 4 keep the entry in the poll until Offdat calls bring the request count
            ' at position 5 back to zero.
            Reg = Reg Or 6   'Set tpck Or tdat

            'Increment index loop timer
            Caddr = Caddr + 1

            Mid(STWL, 5) = Chr(Caddr)
            Mid(STWL, 6) = Chr(Reg)

            StringaFissa.Value = STWL

            Addloop(Nadd) = StringaFissa.Value


        End If

    End Sub

    ''' <summary>
    ''' Undoes one Ondat by lowering the request count at position 5, never below 0. When the count
    ''' was exactly 1, it also clears flag bits 1, 2 and 4 and the countdown's high nibble. Example:
    ''' after two Ondat calls the count is 2; the first Offdat leaves 1 with the flags intact, and
    ''' the second clears them and leaves 0.
    ''' </summary>
    Public Sub Offdat(Nadd As Object)

        Dim BitA, ByteA, Num1 As Object
        Dim Modific As String
        Dim Stringa As String

        Stringa = Addloop(Nadd)
        'Verifico e se pronto a inserimento dati mi blocco
        BitA = Asc(Mid$(Stringa, 5, 1))
        If BitA = 1 Then

            Num1 = Asc(Mid$(Stringa, 4, 1))   'High adrress
            ByteA = Asc(Mid$(Stringa, 6, 1))    'matica regstro a posiione 2 caratteri

            Modific = Chr(ByteA And &HF8)        'clear bit stato 


            Mid(Stringa, 6) = Modific
            ' Keeping only the low nibble stops a running countdown and leaves just its reload
            ' value.
            Mid(Stringa, 4) = Chr(Num1 And &HF)

        End If

        'se da usare bit di stati decerementare nuovaMente E modificare stira parola di controllo 
        'clear caddress in string
        BitA = BitA - 1
        If BitA < 0 Then BitA = 0
        Mid(Stringa, 5) = Chr(BitA)
        StringaFissa.Value = Stringa
        Addloop(Nadd) = StringaFissa.Value

    End Sub

    ''' <summary>
    ''' Handles the reply for the entry at Cntadd and then advances Cntadd, wrapping past Addmax to
    ''' 0, and sets Sbusy. Nothing is stored when flag bit 2 is clear or Rdat is empty.
    ''' </summary>
    Public Sub Tloop()

        Dim Stringa As String
        Dim R1, R2 As Object
        Dim NEByte As String

        'loop timer
        Stringa = Addloop(Cntadd)
        ' Flag bit 1 marks a stored reply (read by OkDat) and bit 2 keeps the entry active; flag
        ' bits 32 or 64 deactivate the entry once a reply arrives.
        R1 = Asc(Mid$(Stringa, 6, 1))
        ' Not binds tighter than And, so this tests (Not R1) And 2, which is true when flag bit 2
        ' is clear.
        If Not R1 And 2 Then
            'check timer
            'Read (Not start)
        Else

            'risposta seriale / eprom
            If Rdat <> "" Then
                'genera flag su byte state finale (ultimo colpo)
                R1 = R1 Or 1
                'libera timer
                If R1 And 96 Then R1 = R1 And &HFD '3=ERROR 2=ACK.

            Else
                'radquist / attende tempo / next operation / start operation
                GoTo endloop
            End If

            'risposta eprom
            If (R1 And 4) = 0 Then
                'error value
                Stop
                ' Without flag bit 4, the entry is deactivated after Stop.
                R1 = R1 And &HFD
            End If

            R2 = Asc(Mid$(Stringa, 4, 1))

            ' A zero countdown means no repeat, so the entry is deactivated after this single
            ' reply.
            If R2 = 0 Then
                R1 = R1 And &HFD
            End If

            'Set write byte
            Mid(Stringa, 6) = Chr(R1)

            NEByte = Mid(Stringa, 3, 1)

            ' The reply is padded with three zero bytes and cut to NUdat+1, so a short reply still
            ' fills the data area; for example NUdat 1 with a one-byte reply stores that byte
            ' followed by a zero.
            Mid(Stringa, 8) = Left((Rdat & Chr(0) & Chr(0) & Chr(0)), NUdat + 1)

            '
            'prepare next cycle
            '
            StringaFissa.Value = Stringa
            Addloop(Cntadd) = StringaFissa.Value
            ' SendDato receives the raw reply, not the padded copy.
            SendDato(Cntadd, Rdat)

        End If

endloop:
        'increment index loop
        Cntadd = Cntadd + 1

        'ptr loop reset over limit index
        If Cntadd > Addmax Then Cntadd = 0

        Sbusy = True

    End Sub

    ''' <summary>
    ''' Turns a reply into Valore and shows it, with the entry number Nadd, on the Slabel0 and
    ''' Slabel1 controls of each open form other than MDIForm and FrmSeriale. Values of up to four
    ''' bytes become a little-endian number, and longer ones stay a string. The Rdat parameter hides
    ''' the module-level Rdat.
    ''' </summary>
    Public Sub SendDato(ByVal Nadd As Long, ByVal Rdat As String)
        Static pass As Integer
        Dim Stringa As Object
        Dim C1, C2, C3, Tuni, EByte As String
        Dim NBytev, contatore As Object
        Dim i, k As Integer
        Dim LongN As Long
        Dim f(50), Form1 As Object
        Dim Frm As Form

        ' The size test uses the global NUdat. When connected, NUdat also sets the byte count;
        ' offline, the count comes from the entry's own command nibble. Example: bytes 0x34 and
        ' 0x12 give 0x34 + 0x12*256 = 4660.
        If NUdat <= 3 Then
            If Connect Then
                For i = 0 To NUdat
                    LongN = LongN + (Asc(Mid$(Rdat, i + 1, 1))) * 2 ^ (8 * i)
                Next
                Valore = LongN
            Else
                Stringa = Addloop(Nadd)

                C1 = Microsoft.VisualBasic.Mid(Stringa, 1, 1)
                C2 = Microsoft.VisualBasic.Mid(Stringa, 2, 1)
                C3 = Microsoft.VisualBasic.Mid(Stringa, 3, 1)

                Tuni = Microsoft.VisualBasic.Mid(Stringa, 7, 1)

                NBytev = Asc(C3) And &HF
                EByte = Microsoft.VisualBasic.Mid(Stringa, 8, NBytev + 1)
                For contatore = 0 To NBytev
                    LongN = LongN + (Asc(Mid$(Rdat, contatore + 1, 1))) * 2 ^ (8 * contatore)
                Next
                Valore = LongN
            End If
        Else
            Valore = Rdat
        End If
        'prepare row for visualization
        Try
            pass = 0

            ' Open forms are copied into f from index 1, which leaves room for 50, and are then
            ' updated through late binding, so each form reached needs Slabel0 and Slabel1; any
            ' exception ends the update silently.
            For Each Frm In My.Application.OpenForms
                pass = pass + 1
                f(pass) = Frm
            Next Frm

            ' Aggiorna is True only while labels are being written.
            Aggiorna = True
            For k = 1 To pass

                Frm = f(k)
                Form1 = Frm

                If (Form1.name <> "MDIForm" And Form1.Name <> "FrmSeriale") Then

                    Form1.Slabel0.Enabled = False
                    Form1.Slabel1.Enabled = False
                    Form1.Slabel1.Text = Valore
                    ' Slabel0 is cleared before it receives Nadd, so its text changes even when
                    ' the same entry is shown twice in a row.
                    Form1.Slabel0.Text = ""
                    Form1.Slabel0.Enabled = True
                    Form1.Slabel0.Text = Nadd

                End If

            Next k
            Aggiorna = False
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Stores a new value in the data area of entry Nadd and marks it for writing; Sloop then sends
    ''' it with the write bit, and OkDat returns False until Tloop stores a reply.
    ''' </summary>
    Public Sub Newdat(ByVal Nadd As Object, ByVal Ndat As Object)

        Dim REG As String
        Dim HBYT, Caddr1 As Object
        Dim D1, D2, D3, D4 As Object

        If Nadd = 0 Then Stop

        REG = "                       "

        REG = Addloop(Nadd)

        HBYT = Asc(Mid$(REG, 3, 1)) And &HF

        ' Sizes of up to four bytes are split little-endian into positions 8 to 11, with all four
        ' always written; larger sizes copy Ndat as text from position 8.
        If HBYT <= 3 Then

            D4 = Ndat \ &H1000000

            D3 = (Ndat - (D4 * &H1000000)) \ &H10000
            D2 = ((Ndat - (D4 * &H1000000)) - (D3 * &H10000)) \ &H100
            ' Example: &H01020304 is stored as 04, 03, 02, 01.
            D1 = (Ndat - (D4 * &H1000000) - (D3 * &H10000) - (D2 * &H100))

            Mid(REG, 8) = Chr(D1)
            Mid(REG, 9) = Chr(D2)
            Mid(REG, 10) = Chr(D3)
            Mid(REG, 11) = Chr(D4)

        Else
            'trasferimento dato inalterato 
            Mid(REG, 8) = Ndat

        End If

        'forzo stato modifice rightive
        Caddr1 = Asc(Mid$(REG, 6, 1))

        'Set write byte

        Mid(REG, 6, 1) = Chr((Caddr1 Or &H86) And &HFE)
        ' The flag byte now has bits 128, 4 and 2 set and bit 1 cleared; for example 0x01 becomes
        ' 0x86.
        StringaFissa.Value = REG

        Addloop(Nadd) = StringaFissa.Value

    End Sub

    ''' <summary>
    ''' Returns True once Tloop has stored a reply for the entry; Newdat and Offdat clear this bit.
    ''' </summary>
    Public Function OkDat(ByVal Nadd As Object) As Boolean
        Dim REG As String
        REG = Addloop(Nadd)
        OkDat = Asc(Mid$(REG, 6, 1)) And &H1
    End Function


End Module
