Module Seriale
    Public Const ANA = 32
    Public Const MNE = 16

    ''' <summary>
    ''' Reply timeout in seconds, added to Timer (seconds since midnight) by every exchange below.
    ''' </summary>
    Private WAIT_RISPOSTA As Byte = 1

    '--------------------------------------------------------------------
    '16 Bit Data
    '
    '    TxByte1 =     Device
    '    TxByte2 =        R
    '    TxByte3 =     Address
    '    TxByte4 =    Checksum
    '
    '    RxByte1 =    Data1
    '    RxByte2 =    Data2
    '    RxByte3 =  Checksum
    '--------------------------------------------------------------------
    Function Read(ByVal StartAddr As Long, ByVal NumByte As Integer, ByVal Device As Byte, Optional ByVal Porta As System.IO.Ports.SerialPort = Nothing)
        Dim TxByte1 As Byte
        Dim TxByte2 As Byte
        Dim TxByte3 As Byte
        Dim TxByte4 As Byte
        Dim RxBytes() As Byte
        Dim Checksum As Long
        Dim RW As Byte          'Tipo RW
        Read = False
        ' BoardPro (003) passes its own port; here the port is Form2's.
        If Porta Is Nothing Then Porta = Form2.SP
        RW = 0
        ' Subtraction binds tighter than Or, so NumByte - 1 is merged into the device byte; e.g. 2
        ' bytes adds 1.
        TxByte1 = RW Or Device Or NumByte - 1
        Dim R As Byte = 0

        ' StartAddr 300 gives high 1 and low 44.
        TxByte2 = StartAddr \ 256               'HI Addr
        TxByte3 = StartAddr Mod 256             'LO addr
        ' One-byte checksum of all four frame bytes, e.g. &H90 + 0 + 44 + 1 = 189.
        TxByte4 = (CInt(TxByte1) + R + TxByte3 + TxByte2) And &HFF

        Dim TxBytes(4) As Byte
        TxBytes(0) = TxByte1
        TxBytes(1) = R
        ' The low address byte is sent before the high one, unlike the block number in ReadBlock.
        TxBytes(2) = TxByte3
        TxBytes(3) = TxByte2
        TxBytes(4) = TxByte4

        Porta.Write(TxBytes, 0, 5)       'Scrivo la sequenza
        ' DoEvents keeps the form responsive while polling, so UI events can run before the reply
        ' arrives.
        Dim T As Double = Timer + WAIT_RISPOSTA

        Do : Application.DoEvents()         'Mi metto in attesa della risposta 
        Loop Until Porta.BytesToRead > NumByte Or Timer > T

        If Timer > T Then
            Exit Function
        End If

        ' The reply is NumByte data bytes plus one checksum byte, hence the wait for more than
        ' NumByte.
        ReDim RxBytes(NumByte) : Porta.Read(RxBytes, 0, NumByte + 1)
        Checksum = 0

        For i = 0 To NumByte - 1
            Checksum += RxBytes(i)
        Next
        Checksum = Checksum And &HFF

        ' Returns False on timeout or checksum mismatch; otherwise the array is cut to the NumByte
        ' data bytes.
        If Checksum = RxBytes(NumByte) Then
            ReDim Preserve RxBytes(NumByte - 1)
            Read = RxBytes
        End If

    End Function

    '--------------------------------------------------------------------------------
    '16 Bit Write
    'La scrittura in memoria in seriale di una stringa è identica se non che passo
    'dalla funzione come parametro l'indirizzo del 1° carattere in Hex e non in DEc
    'La Stringa va passato in ingresso sotto forma di array di Byte

    '   TxByte1 =     Device
    '   TxByte2 =        W
    '   TxByte3 =     Address
    '   TxByte4 =        N
    '          
    '   RxByte1 =  Checksum
    '--------------------------------------------------------------------------------
    Function Write(ByVal StartAddr As String, ByVal Bytes() As Byte, ByVal Device As Byte) As Boolean
        Dim RxBytes() As Byte      'Variabili x la lettura della risposta
        Dim Checksum As Long
        Dim TxByte1 As Byte
        Dim TxByte2 As Byte
        Dim TxByte3 As Byte
        Dim TxByte4 As Byte
        Dim TxByte5 As Byte
        Dim TxBytes() As Byte
        Dim i As Integer
        Dim W As Byte           'Tipo RW
        Dim N As Byte           '#Byte-1

        Write = False           'Prevengo le condizioni di Fault
        W = &H80                'Write con "N" multi byte
        ' N travels inside one byte, so Bytes must hold 1 to 256 bytes.
        N = Bytes.Length - 1
        TxByte1 = W Or Device Or N

        TxByte2 = 0
        TxByte4 = StartAddr \ 256               'HI Addr
        TxByte3 = StartAddr Mod 256             'LO addr

        For i = 1 To N + 1 : Checksum += Bytes(i - 1) : Next
        ' Checksum covers header and data; e.g. header sum &H85 plus data sum &H0B gives &H90.
        TxByte5 = (CInt(TxByte1) + TxByte2 + TxByte3 + TxByte4 + Checksum) And &HFF

        ReDim TxBytes(4 + N + 1)
        TxBytes(0) = TxByte1
        TxBytes(1) = TxByte2
        TxBytes(2) = TxByte3
        TxBytes(3) = TxByte4

        ' After the loop i is 5 + N, the last slot; 3 data bytes give N = 2, checksum at index 7,
        ' 8 bytes sent.
        For i = 4 To 4 + N : TxBytes(i) = Bytes(i - 4) : Next
        TxBytes(i) = TxByte5

        Form2.SP.Write(TxBytes, 0, i + 1)    'Scrivo la lunghezza relativa

        Dim T As Double = Timer + WAIT_RISPOSTA
        Do : Application.DoEvents()         'Mi metto in attesa della risposta 
        Loop Until Form2.SP.BytesToRead > 0 Or Timer > T
        If Timer > T Then Exit Function

        ReDim RxBytes(0) : Form2.SP.Read(RxBytes, 0, 1)
        ' The board acknowledges with twice the checksum modulo 256, e.g. &H90 expects &H20.
        If RxBytes(0) = ((TxByte5 * 2) And &HFF) Then Write = True 'Operazine avvenuta con successo!

    End Function

    '--------------------------------------------------------------------
    '
    'I comandi a 8 bit si utilizzano per leggere con un solo comando 
    'le memorie Mnemoniche rapidamente. O le parametrizazioni Hardware.
    '--------------------------------------------------------------------
    Function Read(ByVal Cmds As Byte)
        Dim TxByte1 As Byte
        Dim TxByte2 As Byte
        Dim TxByte3 As Byte
        Dim TxByte4 As Byte
        Dim RxBytes() As Byte
        Dim TxBytes() As Byte
        Dim Checksum As Long
        Dim Valore As Long
        Dim LenRxBytes As Byte
        Dim RxData() As Byte
        Read = False
        ' Only MNE and ANA set a reply length; MNE expects 38 bytes.
        If Cmds = MNE Then LenRxBytes = 5 * 7 + 3
        If Cmds = ANA Then LenRxBytes = ANA

        TxByte1 = &H60
        TxByte2 = &H1
        TxByte3 = &H0
        TxByte4 = &H20
        ' Two-byte checksum sent high byte first, e.g. &H60 + 1 + 0 + &H20 + 16 = &H91 gives 0 and
        ' &H91.
        Valore = (CInt(TxByte1) + TxByte2 + TxByte3 + TxByte4 + Cmds) And &HFFFF     'Calcolo della checksum
        Dim TxByte5 As Byte = Valore \ 256
        Dim TxByte6 As Byte = Valore Mod 256

        ReDim TxBytes(6)
        TxBytes(0) = TxByte1
        TxBytes(1) = TxByte2
        TxBytes(2) = TxByte3
        TxBytes(3) = TxByte4
        TxBytes(4) = Cmds
        TxBytes(5) = TxByte5
        TxBytes(6) = TxByte6
        Form2.SP.Write(TxBytes, 0, 7)

        Dim T As Double = Timer + WAIT_RISPOSTA
        Do : Application.DoEvents()         'Mi metto in attesa della risposta 
        Loop Until Form2.SP.BytesToRead >= LenRxBytes Or Timer > T
        If Timer > T Then Exit Function

        If Cmds = ANA Then
            'Aspetto ancora un po' se gli arriva la media
            Funzioni.Wait(0.1)
            ' Three more bytes are taken only if they are already waiting after the pause, giving
            ' 35 instead of 32.
            If Form2.SP.BytesToRead >= LenRxBytes + 3 Then LenRxBytes += 3
        End If

        ReDim RxBytes(LenRxBytes - 1) : Form2.SP.Read(RxBytes, 0, LenRxBytes)

        For i = 0 To LenRxBytes - 3
            Checksum += RxBytes(i)
        Next

        ' The last two bytes hold the big-endian sum of all earlier bytes; &H30 in byte 3 rejects
        ' the reply even when the sum matches.
        If Checksum = (RxBytes(LenRxBytes - 2) * &H100 + RxBytes(LenRxBytes - 1)) AndAlso RxBytes(3) <> &H30 Then
            ' Strips 4 header and 2 checksum bytes: 38 gives 32 data bytes, 32 gives 26, 35 gives
            ' 29.
            ReDim RxData(LenRxBytes - 7)
            For j As Byte = 0 To LenRxBytes - 7
                RxData(j) = RxBytes(4 + j)
            Next

        Else
            Read = False
            Exit Function
        End If

        Read = RxData
    End Function


    '------------------------------------------------------------------------------------------------
    'Questa Funzione è come la Read ma con una Struttura del Buffer Rx leggermente diversa
    'poiche devo aspettare che mi risponda il Nmutex.
    '------------------------------------------------------------------------------------------------
    Function ReadBlock(ByVal NumBlock As Long)
        Dim TxByte2 As Byte
        Dim TxByte4 As Byte
        Dim TxByte3 As Byte
        Dim TxByte5 As Byte
        Dim TxBytes() As Byte
        Dim Checksum As Long
        Dim RxChecksum As Long
        Dim TxByte1 As Byte
        Dim TxByte6 As Byte
        Dim TxByte7 As Byte
        Dim TxByte8 As Byte
        Dim TxByte9 As Byte
        Dim RxBytes() As Byte
        ' 4 header bytes, 64 data bytes, 2 checksum bytes.
        Dim ExpectedBytes As Integer = 64 + 6   '70 Byte attesi
        ReadBlock = False

        'Preparo il messaggio e lo scrivo sul bus
        TxByte1 = &H60
        ' WriteBlock sets this same byte to 3 plus the data length.
        TxByte2 = &H3
        TxByte3 = 0
        TxByte4 = ANA   'Commando ANG
        TxByte5 = &H80
        ' Block number is sent high byte first, so NumBlock must fit in 0 to 65535.
        TxByte6 = NumBlock \ 256            'HI data
        TxByte7 = NumBlock Mod 256          'LO data

        Checksum = (CInt(TxByte1) + TxByte2 + TxByte3 + TxByte4 + TxByte5 + TxByte6 + TxByte7) And &HFFFF
        TxByte8 = Checksum \ 256            'HI Checsum
        TxByte9 = Checksum Mod 256          'LO Checsum

        ReDim TxBytes(8) : TxBytes(0) = TxByte1 : TxBytes(1) = TxByte2
        TxBytes(2) = TxByte3 : TxBytes(3) = TxByte4 : TxBytes(4) = TxByte5
        TxBytes(5) = TxByte6 : TxBytes(6) = TxByte7 : TxBytes(7) = TxByte8 : TxBytes(8) = TxByte9 'Le stese della Checksum

        Form2.SP.Write(TxBytes, 0, 9)
        Dim T As Double = Timer + WAIT_RISPOSTA
        Do : Application.DoEvents()         'Mi metto in attesa della risposta 
        Loop Until Form2.SP.BytesToRead >= ExpectedBytes Or Timer > T
        If Timer > T Then Exit Function

        ReDim RxBytes(ExpectedBytes - 1) : Form2.SP.Read(RxBytes, 0, ExpectedBytes)

        For i = 0 To ExpectedBytes - 3
            RxChecksum += RxBytes(i)
        Next

        If RxChecksum = (RxBytes(ExpectedBytes - 2) * &H100 + RxBytes(ExpectedBytes - 1)) AndAlso RxBytes(3) <> &H30 Then
            ' Holds the 64 bytes from index 4 to 67.
            Dim Command(ExpectedBytes - 7) As Byte

            For j As Byte = 0 To ExpectedBytes - 7
                Command(j) = RxBytes(4 + j)
            Next

            ReadBlock = Command
        Else
            ReadBlock = False
        End If
    End Function


    '--------------------------------------------------------------------
    'Funzione per scrivere un solo comando che occupi tutto il blocco.
    'La gestione della paginazione spetta alla funz che la chiama
    '--------------------------------------------------------------------
    Function WriteBlock(ByVal NumBlock As Long, ByVal BlockData As Byte()) As Boolean
        Dim TxByte2 As Byte
        Dim TxByte3 As Byte
        Dim TxByte4 As Byte
        Dim TxByte5 As Byte
        Dim TxByte6 As Byte
        Dim TxByte7 As Byte
        Dim RxBytes() As Byte
        Dim CheckSum As Long
        Dim RxCheckSum As Long
        Dim H As Integer
        Dim L As Integer
        Dim TxByte1 As Byte
        Dim TxBytesByte() As Byte
        Dim i As Integer
        Dim Valore As Integer                    'In almeno N Ms
        WriteBlock = False

        'ByteN = write + TxByteLen(2) + TxByteCmd(2)
        'Piu il blocco di memoria

        TxByte1 = &H60
        ' TxByte2 is one byte, so BlockData can hold at most 252 bytes.
        TxByte2 = 3 + BlockData.Length
        TxByte3 = 0
        TxByte4 = ANA
        TxByte5 = &H40
        TxByte6 = NumBlock \ 256            'HI data
        TxByte7 = NumBlock Mod 256          'LO data

        For i = 0 To BlockData.Length - 1 : CheckSum += BlockData(i) : Next          'Calcolo del CheckSum
        Valore = (CInt(TxByte1) + TxByte2 + TxByte3 + TxByte4 + TxByte5 + TxByte6 + TxByte7 + CInt(CheckSum)) And &HFFFF

        H = Valore \ 256           'MSByte
        L = Valore Mod 256             'LSByte

        ReDim TxBytesByte(BlockData.Length + 8)
        TxBytesByte(0) = TxByte1
        TxBytesByte(1) = TxByte2
        TxBytesByte(2) = TxByte3
        TxBytesByte(3) = TxByte4
        TxBytesByte(4) = TxByte5
        TxBytesByte(5) = TxByte6
        TxBytesByte(6) = TxByte7
        For i = 0 To BlockData.Length - 1 : TxBytesByte(7 + i) = BlockData(i) : Next
        ' After the loop i equals BlockData.Length, so the checksum fills the last two of Length +
        ' 9 bytes.
        TxBytesByte(7 + i) = H
        TxBytesByte(8 + i) = L

        Form2.SP.Write(TxBytesByte, 0, BlockData.Length + 9)

        Dim T As Double = Timer + WAIT_RISPOSTA
        Do : Application.DoEvents()         'Mi metto in attesa della risposta 
        Loop Until Form2.SP.BytesToRead >= 6 Or Timer > T
        If Timer > T Then Exit Function

        ' Reply is 4 header bytes and a big-endian sum of them; &H30 in byte 3 counts as refusal.
        ReDim RxBytes(5) : Form2.SP.Read(RxBytes, 0, 6)

        For i = 0 To 3
            RxCheckSum += RxBytes(i)
        Next

        If RxCheckSum = (RxBytes(4) * 256 + RxBytes(5)) AndAlso RxBytes(3) <> &H30 Then WriteBlock = True

    End Function

End Module
