''' <summary>
''' Sends framed read and write commands to a device over MDIForm.SerialPort1 and validates each
''' reply with an 8-bit additive checksum. Read and Write build the same four-byte header
''' (instruction, zero byte, low address byte, high address byte) and then poll the port under
''' Timer-based timeouts while Application.DoEvents keeps the UI responsive. TestComMDI opens the
''' port that Read and Write use, so it must succeed before either is called. Formatta pads strings
''' to a fixed width.
''' </summary>
Module ReadWrite
    ''' <summary>
    ''' Seconds added to Timer while waiting for the first reply byte in Read and for the
    ''' acknowledge byte in Write.
    ''' </summary>
    Dim WAIT_RISPOSTA As Byte = 1
    ''' <summary>
    ''' Seconds Read allows for the whole reply, data plus checksum, to arrive after its first byte.
    ''' </summary>
    Dim WAIT_TRASMISSIONE As Byte = 2


    ' Legge in memoria
    Public Function Read(ByVal StartAddr As String, ByVal NumByte As Integer, ByVal Device As Byte) As Object

        Dim risposta() As Byte
        'svuota i buffer della seriale
        MDIForm.SerialPort1.DiscardInBuffer()
        MDIForm.SerialPort1.DiscardOutBuffer()

        ' The low bits carry the byte count minus one, and the clear high bit marks a read; Device
        ' is OR-ed into the same byte.
        Dim Istruzione As Byte = &H0 Or Device Or (NumByte - 1)

        Dim Lind As Long             ' indicazione indirizzo
        Dim Lsup As Long
        Dim Linf As Long
        Dim Somma As Long

        Dim Asend() As Byte

        Dim An As Integer

        Dim wait As Double  ' temporaneo

        ' The address is parsed as hex. For example, "1234" with count 2 and device 0 gives
        ' instruction 1, low byte &H34, high byte &H12, and checksum 1+0+&H34+&H12 = &H47.
        Lind = CLng("&H" & StartAddr)
        Linf = Lind \ &H100
        Lsup = Lind Mod &H100
        Somma = (Istruzione + &H0 + Lsup + Linf) And &HFF

        ReDim Asend(4)
        Asend(0) = Istruzione
        Asend(1) = &H0
        Asend(2) = CByte(Lsup)
        Asend(3) = CByte(Linf)
        Asend(4) = CByte(Somma)

        ' Mando la stringa dei caratteri
        MDIForm.SerialPort1.Write(Asend, 0, 5)

        ' Aspetto Risposta
        wait = Timer + WAIT_RISPOSTA
        Do
            Application.DoEvents()
        Loop Until MDIForm.SerialPort1.BytesToRead > 0 Or (Timer > wait)
        ' A timeout returns Boolean False, so the Object result is False, a Byte or a Byte array.
        If (Timer > wait) Then Return (False)


        ' Aspetto Arrivo Tutti i Caratteri
        wait = Timer + WAIT_TRASMISSIONE
        Do
            Application.DoEvents()
        Loop Until MDIForm.SerialPort1.BytesToRead > NumByte Or (Timer > wait)
        If (Timer > wait) Then Return (False)

        ReDim risposta(NumByte)

        ' Leggo I Caratteri
        MDIForm.SerialPort1.Read(risposta, 0, NumByte + 1)
        Somma = 0

        ' The reply checksum is the sum of the data bytes only, kept to its low 8 bits and
        ' compared with the trailing byte.
        For An = 0 To NumByte - 1
            Somma = Somma + risposta(An)
        Next An
        Somma = (Somma) And &HFF

        ' Se Arriva Tutto
        If Somma <> CLng(risposta(NumByte)) Then Return (False)
        ' This drops the checksum byte; when NumByte is 1, the lone Byte is returned instead of an
        ' array.
        ReDim Preserve risposta(NumByte - 1)
        If NumByte = 1 Then
            Return (risposta(0))
        Else
            Return (risposta)
        End If

    End Function
    ' Scrive in memoria
    Public Function Write(ByVal StartAddr As String, ByVal Bytes() As Byte, ByVal Dev As Integer) As Boolean
        'svuota i buffer della seriale
        MDIForm.SerialPort1.DiscardInBuffer()
        MDIForm.SerialPort1.DiscardOutBuffer()

        ' High bit &H80 marks a write; the low bits later take the byte count minus one, as in
        ' Read.
        Dim Istruzione As Byte = &H80
        Dim Device As Byte = CByte(Dev)
        Dim Lun As Byte = Bytes.Length - 1
        Dim Lind As Long ' indicazione indirizzo
        Dim Lsup As Byte
        Dim Linf As Long
        Dim Somma As Long
        Dim SommaDati As Long
        Dim Ritorno() As Byte
        Dim Asend() As Byte
        Dim Check As Long
        Dim Ncar As Integer
        Dim wait As Double  ' temporaneo

        ' costruisce istruzione 
        Istruzione = Istruzione Or Device Or Lun

        ' costruisce SOMMA
        Somma = &H0
        Lind = CLng("&H" & StartAddr)               ' Indirizzo iniziale esadecimale
        Linf = Lind \ &H100                         ' Parte alta
        Lsup = CByte(Lind Mod &H100)                ' Parte bassa
        ' The check is instruction + zero byte + both address bytes + every data byte, then masked
        ' to the low 8 bits.
        For Ncar = 1 To Lun + 1
            SommaDati = SommaDati + Bytes(Ncar - 1)
        Next Ncar

        ' costruisce CHECK
        Check = Istruzione + Somma + Lsup + Linf + SommaDati
        Check = Check And &HFF

        ' costruisce la STRINGA DI TRASMISSIONE
        ReDim Asend(5 + Lun)
        Asend(0) = Istruzione
        Asend(1) = CByte(Somma)
        Asend(2) = Lsup
        Asend(3) = CByte(Linf)
        ' After this loop Ncar equals 5+Lun, the last index, so the check lands in the final slot
        ' and 6+Lun bytes are sent.
        For Ncar = 4 To 4 + Lun
            Asend(Ncar) = Bytes(Ncar - 4)
        Next Ncar
        Asend(Ncar) = CByte(Check)

        ' invia la STRINGA DI TRASMISSIONE 
        MDIForm.SerialPort1.Write(Asend, 0, Ncar + 1)

        ' aspetta la RISPOSTA
        wait = Timer + WAIT_RISPOSTA
        Do
            Application.DoEvents()
        Loop Until MDIForm.SerialPort1.BytesToRead > 0 Or (Timer > wait)
        If (Timer > wait) Then Return (False)

        ReDim Ritorno(0)
        MDIForm.SerialPort1.Read(Ritorno, 0, 1)

        ' The device must answer with the check doubled and masked to 8 bits; for example, check
        ' &H90 expects &H20.
        Return Ritorno(0) = ((Check * 2) And &HFF)

    End Function
    Private Function ControllaEccezioni(ByVal StartAddr As String, ByVal Bytes() As Byte) As Boolean
        Return True
    End Function
    ' Formatta una stringa
    Public Function Formatta(ByVal stringa As String, ByVal lunghezza As Integer, Optional ByVal complemento As String = " ", Optional ByVal append As Boolean = True) As String

        ' Pads by recursing once per filler copy, appended or prepended, until the length matches;
        ' for example, "7", 3, "0", False gives "007". Input that is too long shows a message box
        ' and returns "".
        If stringa.Length = lunghezza Then Return (stringa)
        If stringa.Length > lunghezza Then
            MsgBox("Numero caratteri errato", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Return ("")
        End If
        If append Then
            Formatta = Formatta(stringa & complemento, lunghezza, complemento, True)
        Else
            Formatta = Formatta(complemento & stringa, lunghezza, complemento, False)
        End If

        Return Formatta

    End Function
    ' Controlla una connessione Seriale per MDI
    Public Function TestComMDI(ByVal Com As Integer, ByVal Test As Boolean) As Boolean

        ' The result comes from Esci, so it is True only when Test is False and Open succeeds; the
        ' Test True branch returns False.
        TestComMDI = True
        Dim Esci As Boolean = False
        Try
            Select Case Test
                Case False
                    ' Apro Connessione Seriale
                    MDIForm.SerialPort1.Close()
                    MDIForm.SerialPort1.PortName = "COM" & CStr(Com)
                    Try
                        MDIForm.SerialPort1.Open()
                        Esci = True
                        ' A successful open records the port number in Pcom; each caught open
                        ' failure sets ErroreSeriale and leaves Esci False.
                        Pcom = Com
                    Catch ex As System.IO.IOException
                        ErroreSeriale = True
                    Catch ex As UnauthorizedAccessException
                        ErroreSeriale = True
                    Catch ex As ArgumentException
                        ErroreSeriale = True
                    End Try
                Case True
                    ' Test Connessione Seriale
            End Select

        Catch ex As ObjectDisposedException
        End Try

        Return Esci

    End Function

End Module
