' Builds and reads the binary save file for the board's memory image, using the open file number 1
' shared by both routines and by GetCkX. SalvaFile writes 76 header bytes (name, board code,
' version, machine type, revisions, serial and slave fields), then DatoX(76..699). Each of these
' bytes goes through GetCkX, which writes a random filler byte after it and adds both bytes to a
' 16-bit checksum. The checksum is stored in the last three bytes. OpenFile checks the length and
' the checksum, then reads every other byte back into DatoX and zero-fills the tail for the older,
' shorter length.
Option Strict Off
Option Explicit On
Partial Public Class frmGSM
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Writes the image to FileONP and sets SaveFile to True on success or False on error; FileON
	''' supplies only the name stored in the header.
	''' </summary>
	Private Function SalvaFile(ByVal FileONP As String, ByVal FileON As String) As Boolean
		On Error GoTo Errore
		Dim i As Integer
		Dim nCar As Integer
		Dim j As Double
		Dim ValX As Byte
		Dim CkF As Long
		CkF = 0
		Dim CkX3 As Byte = 7

		ProgressBar1.Value = 0
		SaveFile = False
		' The old file is deleted first because a Binary open does not truncate, so a longer
		' earlier file would leave stale bytes past the new end.
		IO.File.Delete(FileONP)
		FileOpen(1, FileONP, OpenMode.Binary) 'apro File Eeprom

		' The name is taken up to the first dot; names without a dot give i = 0, so no characters
		' are written and all 13 slots are padded.
		i = InStr(1, FileON, ".")
        If i > 13 Then
            FileON = Mid(FileON, 1, 13)
            i = Len(FileON) + 1
        End If
        For j = 0 To i - 2 Step 1
            ValX = Int(Asc(Mid(FileON, j + 1, 1)))
            FilePut(1, ValX)
            GetCkX(CkF, ValX)
            nCar = nCar + 1
        Next j
        ' Pads the name field with &HFF to exactly 13 bytes; e.g. "ABC.bin" gives i = 4, writes A,
        ' B, C, then jx runs 3 to 12 for 10 pad bytes.
        If nCar <= 12 Then
            For jx As Byte = nCar To 12 Step 1
                ValX = &HFF
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
            Next
        End If

        For ix As Byte = 0 To 18
            ValX = &HFF 'Riserva
            FilePut(1, ValX)
            GetCkX(CkF, ValX)
        Next

        ValX = &H44 ' Codice del Dato seguente 'D'
        FilePut(1, ValX)
        GetCkX(CkF, ValX)
        ValX = &H54 ' T
        FilePut(1, ValX)
        GetCkX(CkF, ValX)

        If Variabili.Connect = True Then CHScheda = Variabili.CSch
        For id As Byte = 0 To 3
            ' Writes CHScheda as four ASCII digits; 123 becomes "0123", and each character passes
            ' through Int and Asc to give &H30, &H31, &H32, &H33.
            ValX = Asc(Int(Mid(Microsoft.VisualBasic.Right("0000" & LTrim(Str(CHScheda)), 4), id + 1, 1)))
            FilePut(1, ValX)
            GetCkX(CkF, ValX)
        Next
        ' Because \ binds tighter than And, the value tested is (CSch \ 256) And &H10, which can
        ' only be 0 or &H10.
        Select Case Variabili.CSch \ 256 And &H10
            Case &H0
                ValX = &H41
            Case &H1
                ValX = &H42
            Case &H2
                ValX = &H43
            Case &H3
                ValX = &H44
            Case &H4
                ValX = &H45
        End Select
        FilePut(1, ValX)
        GetCkX(CkF, ValX)
        If Variabili.Connect = True Then VerScheda = Variabili.Ver
        ' A stored version of 255 is written as 'A'; otherwise the number is offset from 'A', so
        ' version 3 gives &H44, 'D'.
        Select Case Val(VerScheda)
            Case 255
                ValX = &H41
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
            Case Else
                ValX = CInt(Val(VerScheda)) + &H41
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
        End Select

        ' Asc is given a number, which is turned into its digit string, so Asc(9) writes &H39;
        ' each case writes exactly three bytes.
        Select Case Tipomachine
            Case 1 ''''altea mecca barcode
                ValX = Asc(9)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(7)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)

            Case 2 ''''flora
                ValX = Asc(9)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(5)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
            Case 3 ''''linear plus
                ValX = Asc(9)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(2)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
            Case 4 ''''compact plus
                ValX = Asc(6)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
            Case 5 ''''altea 20 cicli
                ValX = Asc(4)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(7)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
            Case Else
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
                ValX = Asc(0)
                FilePut(1, ValX)
                GetCkX(CkF, ValX)
        End Select

        For ir As Byte = 3 To 7
            ValX = Int(&H20) 'Riserva
            FilePut(1, ValX)
            GetCkX(CkF, ValX)
        Next

        Dim ValX2 As Byte
        ValX2 = Int(&H40) 'Riserva
        FilePut(1, ValX2)
        GetCkX(CkF, ValX2)
        Dim ValX3 As Byte
        If Variabili.Connect = True Then
            ValX3 = Costanti.cRev  'revisione software
        Else
            ValX3 = RevSoftware
        End If
        FilePut(1, ValX3)
        GetCkX(CkF, ValX3)

        'azzero il resto del buffer
        '-----------------------------
        For II As Byte = 0 To 7
            ValX = Int(&H0) 'Riserva
            FilePut(1, ValX)
            GetCkX(CkF, ValX)
        Next




        'eepr Rev 
        '-----------------------------
        Dim ValX4 As Byte
        If Variabili.Connect = True Then
            ValX4 = Variabili.Rev
        Else
            ValX4 = RevRamEeprom
        End If
        FilePut(1, ValX4)
        GetCkX(CkF, ValX4)
        'eepr Matricola
        '-----------------------------

        Dim Val9 As Byte
        Val9 = Matricola1
        FilePut(1, Val9)
        GetCkX(CkF, Val9)

        Dim Val10 As Byte
        Val10 = Matricola2
        FilePut(1, Val10)
        GetCkX(CkF, Val10)

        Dim Val11 As Byte
        Val11 = Matricola3
        FilePut(1, Val11)
        GetCkX(CkF, Val11)

        Dim Val12 As Byte
        Val12 = Locazione1
        FilePut(1, Val12)
        GetCkX(CkF, Val12)

        Dim Val13 As Byte
        Val13 = Locazione2
        FilePut(1, Val13)
        GetCkX(CkF, Val13)

        Dim Val14 As Byte
        Val14 = Locazione3
        FilePut(1, Val14)
        GetCkX(CkF, Val14)

        Dim Val15 As Byte
        Val15 = NCliente1
        FilePut(1, Val15)
        GetCkX(CkF, Val15)

        Dim Val16 As Byte
        Val16 = NCliente2
        FilePut(1, Val16)
        GetCkX(CkF, Val16)

        Dim Val17 As Byte
        Val17 = Tipomachine
        FilePut(1, Val17)
        GetCkX(CkF, Val17)

        Dim Val18 As Byte
        Val18 = Variabili.Slave(1)
        FilePut(1, Val18)
        GetCkX(CkF, Val18)

        Dim Val19 As Byte
        Val19 = Variabili.Slave(2)
        FilePut(1, Val19)
        GetCkX(CkF, Val19)

        Dim Val20 As Byte
        Val20 = Variabili.Slave(3)
        FilePut(1, Val20)
        GetCkX(CkF, Val20)

        Dim Val21 As Byte
        Val21 = Variabili.Slave(4)
        FilePut(1, Val21)
        GetCkX(CkF, Val21)

        'azzero il resto
        For k As Byte = 0 To 3
            ValX = Val("&hFF") 'Riserva
            FilePut(1, ValX)
            GetCkX(CkF, ValX)
        Next

        ' The header written so far holds exactly 76 bytes (addresses 0 to 75), so the data
        ' section starts at address 76 and ends at 699.
        Dim UltimoInd As Object
        UltimoInd = 699
        For Variabili.Addr = 76 To UltimoInd Step 1
            ValX = DatoX(Variabili.Addr)
            FilePut(1, ValX)
            GetCkX(CkF, ValX)

            System.Windows.Forms.Application.DoEvents()
            ProgressBar1.Value = ((Variabili.Addr - 76) / UltimoInd) * 100
        Next
        Dim CkX1 As Byte
        ' Low checksum byte, then the constant CkX3, then high byte; none of these three pass
        ' through GetCkX, so they are outside the checksum and have no filler.
        CkX1 = CkF And &HFF
        Dim CkX2 As Byte
        CkX2 = CkF \ 256
        FilePut(1, CkX1)
        FilePut(1, CkX3)
        FilePut(1, CkX2)
        FileClose(1) 'chiudo file

        Dim t As Long
        t = Timer + 0.5
        ' Holds the bar at 100 for about half a second; the second test ends the wait if Timer
        ' restarts from zero at midnight.
        Do
            System.Windows.Forms.Application.DoEvents()
            ProgressBar1.Value = 100
        Loop Until Timer > t Or Timer < t - 1
        ProgressBar1.Value = 0
        SaveFile = True
        Exit Function

' On any error the file number is released and the buttons are enabled again so the user can
' retry.
Errore: ''''errore apertura file
        SaveFile = False
        FileClose(1)
        ButtonOPEN.Enabled = True
        ButtonSAVE.Enabled = True
        If Variabili.Connect = True Then ButtonWRITEALL.Enabled = True
        MsgBox("Error Number :" & Err.Number, MsgBoxStyle.Critical, "ERROR")
        Exit Function
    End Function

    ''' <summary>
    ''' Adds the data byte, writes a random filler byte after it and adds that too, then keeps the
    ''' low 16 bits; e.g. 65530 + 5 + 10 = 65545 becomes 9.
    ''' </summary>
    Private Sub GetCkX(ByRef CkX As Double, ByVal Valore As Byte)
        CkX = (CkX + CDbl(Valore))
        Dim RndX As Byte
        RndX = Int(Rnd() * &HFF)
        FilePut(1, RndX)
        CkX = CkX + CDbl(RndX)
        CkX = CkX And &HFFFF&
    End Sub
   
    ''' <summary>
    ''' Returns the number of byte pairs read, or 702 for an old-length file; returns 0 after a
    ''' length or checksum error, and leaves DatoX unchanged in those cases.
    ''' </summary>
    Public Function OpenFile(ByVal FileONP As String, ByVal FileON As String) As Long
        On Error GoTo Errore

        Dim Carattere As Byte
        Dim CkX1 As Byte
        Dim CkX2 As Byte
        Dim CkX3 As Byte


        Dim X As Long
        FileOpen(1, FileON, OpenMode.Binary)
        Dim LenFile As Integer
        LenFile = LOF(1)
        ProgressBar1.Value = 0
        Dim CKSUM As Long
        CKSUM = 0
        Dim i As Integer
        ' Only the two known file lengths are accepted, which rejects files cut short or padded
        ' out.
        If LenFile <> MaxLFLFIX And LenFile <> MaxLFLFIX_old Then
            MsgBox("Error File : Isn't a valid File", MsgBoxStyle.Critical, "ERROR")
            FileClose(1)
            Exit Function
        End If
        ' Sums every byte except the last three, including the random fillers, exactly as GetCkX
        ' accumulated them.
        For i = 0 To LenFile - 1 - 3
            FileGet(1, Carattere)
            CKSUM = (CKSUM + Carattere) And &HFFFF&
            System.Windows.Forms.Application.DoEvents()
            ProgressBar1.Value = (i / (LenFile - 1 - 3)) * 100
        Next
        Dim CkH As Long
        Dim CkL As Long

        FileGet(1, CkX1)
        FileGet(1, CkX3)

        FileGet(1, CkX2)

        CkH = CkX2
        CkL = CkX1

        ' Rebuilds the stored sum from the high byte (third from last is skipped as CkX3) and the
        ' low byte.
        X = (CkH * &H100&) + CkL
        If X <> CKSUM Then
            MsgBox(" Attention : Error File!!  ", MsgBoxStyle.Critical, "ERROR")
            FileClose(1)
            Exit Function 'errore calcolo CKSUM
        End If

        ' Rewinds to the first byte and reads pairs, keeping the data byte and discarding the
        ' filler, so file byte 2n lands in DatoX(n).
        Seek(1, 1)
        i = 0
        Do While Not EOF(1)
            FileGet(1, DatoX(i))
            FileGet(1, Carattere)
            i = i + 1
        Loop

        FileClose(1) 'chiudo file

        ' Older files hold fewer pairs, so addresses from (LenFile - 3) \ 2 up to 702 are cleared;
        ' after the loop X is 703 and i becomes 702.
        If LenFile = MaxLFLFIX_old Then
            For X = (LenFile - 3) \ 2 To 702
                DatoX(X) = 0
            Next
            i = X - 1
        End If


        Dim t As Double
        t = Timer + 0.5
        Do
            System.Windows.Forms.Application.DoEvents()
            ProgressBar1.Value = 100
        Loop Until Timer > t Or Timer < t - 1
        ProgressBar1.Value = 0
        OpenFile = i
        Exit Function


Errore: ''''errore apertura file
        ' Error 5 skips the failing statement and carries on instead of aborting the load.
        If Err.Number = 5 Then Resume Next
        ProgressBar1.Value = 0
        ButtonSAVE.Enabled = True
        ButtonOPEN.Enabled = True
        FileClose(1)
        MsgBox("Error Number :" & Err.Number, MsgBoxStyle.Critical, "ERROR")
        Exit Function
    End Function
End Class
