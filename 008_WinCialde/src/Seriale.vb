' Talks to a controller board over the serial port using tables of 11-character records loaded
' from .inx files. Bytes 1 and 2 of a record hold the address (high, low), byte 3 the command with
' its low nibble as data length minus one, byte 4 a repeat countdown, byte 5 a subscriber count,
' byte 6 flag bits, byte 7 the unit and bytes 8 to 11 the data. OpenSconf must run first: it fills
' Addinf for the board queries and then Addloop for the polling cycle. After that, Sloop sends one
' entry, Starttx frames it and Tloop files the reply and advances Cntadd. Ondat, Offdat and Newdat
' edit entries, and SendDato pushes values to open forms.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module Seriale
	''' <summary>
	''' Returns True only after both tables are loaded. A board that does not answer makes it return
	''' False with the port closed. A missing or unreadable file ends the application through
	''' Errapri.
	''' </summary>
	Function OpenSconf() As Boolean
		Dim Riga As String
		Dim s1 As String
		Dim s2 As String
		Dim NR, n As Object
		Dim H1 As String
		Dim F As Object
		Dim Npos As String, stic As String, Ntic As String, Nts As String
		Dim ss As Object
		Dim S4 As String, s5 As String, s6 As String, s7 As String
		Dim Stot As String

        ' File names below are relative, so the working drive and folder are moved to the
        ' executable's folder first.
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)
        On Error GoTo Errapri

		' Str gives " 331", so LTrim and the four-zero pad turn it into "0331" and the name into
		' "W0331.inx".
		Riga = "W" & Right("0000" & LTrim(Str(331)), 4) & ".inx"
		NR = FileLen(Riga)
		' Records are 5 bytes, and FileGet into the one-character H1 reads one byte per call. If
		' the length is not a multiple of 5, the loop stops at the last whole record.
		NR = NR / 5
		H1 = " "
		F = FreeFile()
		Variabili.Addmax = 0
		FileOpen(F, Riga, OpenMode.Binary, OpenAccess.Read, OpenShare.LockRead)
		For n = 1 To NR
			FileGet(F, H1)
			Npos = H1
			FileGet(F, H1)
			stic = H1
			FileGet(F, H1)
			Ntic = H1
			FileGet(F, H1)
			Nts = H1
			FileGet(F, H1)
			Stot = H1
			Variabili.Addmax = Variabili.Addmax + 1
			' Builds the 11-character layout from 5 file bytes: bytes 1 to 4, then two zero bytes,
			' the fifth file byte as unit, and four zero data bytes.
			Variabili.Addinf(Variabili.Addmax) = Npos & stic & Ntic & Nts & Chr(0) & Chr(0) & Stot & Chr(0) & Chr(0) & Chr(0) & Chr(0)
        Next
		FileClose(F)

		' In demo mode or offline, the board identity is fixed to the values ControllaValori
		' accepts, so the check is skipped.
		If CostantiCheck.Demo Or Variabili.Connect = False Then
			Variabili.ErroreSeriale = False
			Variabili.CSch = 331
			Variabili.Ver = 1
			Variabili.Rev = 0
			Variabili.CCli = 18
		Else
			If GetInfo() = False Then
				Variabili.ErroreSeriale = True
                FrmSeriale.SerialPort1.Close()
                Variabili.Connect = False
				Exit Function
			End If
			Variabili.ErroreSeriale = False
			ControllaValori()
		End If

		Riga = ""
		' For CSch 331, Ver 1 and Rev 0 this gives "W0331AB00", since Chr(65 + 1) is "B".
		s1 = "W" & Right("0000" & LTrim(Str(Variabili.CSch)), 4) & "A"
		s1 = s1 & Chr(65 + Variabili.Ver) & Right("0" & LTrim(Str(Variabili.Rev)), 2)
		Riga = s1 & ".inx"
		NR = FileLen(Riga)
		' Loop records are 9 bytes: address, command, countdown, counter, unit and four data
		' bytes. Byte 6 of each entry starts at zero, so no entry is polled until its flags are
		' set.
		NR = NR / 9
        Variabili.Addmax = 0
		F = FreeFile()
        FileOpen(F, Riga, OpenMode.Binary, OpenAccess.Read, OpenShare.LockRead)
        For n = 1 To NR
            FileGet(F, H1)
            Npos = H1
            FileGet(F, H1)
            stic = H1
            FileGet(F, H1)
            Ntic = H1
            FileGet(F, H1)
            Nts = H1
            FileGet(F, H1)
            Stot = H1
            FileGet(F, H1)
            S4 = H1
            FileGet(F, H1)
            s5 = H1
            FileGet(F, H1)
            s6 = H1
            FileGet(F, H1)
            s7 = H1
            Variabili.Addmax = Variabili.Addmax + 1
            Variabili.Addloop(Variabili.Addmax) = Npos & stic & Ntic & Nts & Chr(0) & Chr(0) & Stot & S4 & s5 & s6 & s7
        Next
		FileClose(F)

        FrmSeriale.Timer2.Enabled = False
		Led(3)
        OpenSconf = True
        Exit Function

' Riga still holds the name being opened, or is empty if the error came between the two files. The
' application ends here and does not return.
Errapri:
		s2 = Riga & " not found !"
		ss = MsgBox(s2, MsgBoxStyle.Critical, "ERROR")
		FileClose(F)
		End

	End Function

	''' <summary>
	''' Each later check overwrites the message. If several values differ, only the software-version
	''' message is shown before the application ends.
	''' </summary>
	Sub ControllaValori()
		Dim n2 As Object
		Dim s As String
		s = ""
		If Variabili.CCli <> 18 Then
			s = "Board" & Chr(10) & "Not Compatible"
		End If
		If Variabili.CSch <> 331 Then
			s = "Board Type" & Chr(10) & "Not Compatible"
		End If
		If Variabili.Ver <> 1 Then
		    s = "Board Software" & Chr(10) & "Not Compatible"
		End If
		If s <> "" Then
			n2 = MsgBox(s, MsgBoxStyle.Critical, "ERROR")
			End
		End If
	End Sub

	''' <summary>
	''' Stops at the first query that fails and returns False. Each answer is the code of the first
	''' received character.
	''' </summary>
	Function GetInfo() As Boolean
		Dim stic, sTiv As Object

		GetInfo = False

		' read rev
		If InfoBoard(10) = False Then
			Exit Function
		Else
			Variabili.Rev = Asc(Variabili.Rdat)
		End If

		' read ver
		If InfoBoard(11) = False Then
			Exit Function
		Else
			Variabili.Ver = Asc(Variabili.Rdat)
		End If

        ' read Client
        If InfoBoard(12) = False Then
            Exit Function
        Else
            Variabili.CCli = Asc(Variabili.Rdat)
        End If

        ' read LSB board type
        If InfoBoard(13) = False Then
            Exit Function
        Else
            stic = Asc(Variabili.Rdat)
        End If

        ' read MSB board type
        If InfoBoard(14) = False Then
            Exit Function
        Else
            sTiv = Asc(Variabili.Rdat)
        End If
        If InfoBoard(18) = False Then
            Exit Function
        Else
            Costanti.cRev = Asc(Variabili.Rdat)
        End If

        ' The board type comes from two bytes. For example, MSB 1 and LSB 75 give 1 * 256 + 75 =
        ' 331.
        Variabili.CSch = CInt(sTiv * 256 + stic)

		GetInfo = True
	End Function


	''' <summary>
	''' Sends the Addinf record at index Ainf as a query with no data bytes, then waits for a reply.
	''' The user can retry any number of times; Cancel returns False.
	''' </summary>
	Function InfoBoard(ByVal Ainf As Integer) As Boolean
		Dim riga As String
		Dim s1 As String
		Dim S2 As String
		Dim s3 As String
        Dim s4 As String

        Do
            riga = Variabili.Addinf(Ainf)
            s1 = Mid(riga, 1, 1)
            S2 = Mid(riga, 2, 1)
            s3 = Mid(riga, 3, 1)
            s4 = Mid(riga, 7, 1)

            Variabili.Tuni = s4
            Variabili.Tcmd = s3
            Variabili.TAddL = S2
            Variabili.TAddH = s1
            Variabili.Tdat = s4

            Variabili.NUdat = 0

            Starttx()

            Variabili.Rdat = ""
            Variabili.DataReceived = False
            ' Turning Timer5 off and on restarts its interval, so each attempt gets a full
            ' timeout.
            FrmSeriale.Timer5.Enabled = False
            FrmSeriale.Timer5.Enabled = True
            ' Keeps the UI pumping until a reply is flagged or something else disables Timer5.
            Do
                Application.DoEvents()
            Loop Until Variabili.DataReceived Or FrmSeriale.Timer5.Enabled = False
            ' A flagged reply with an empty Rdat counts as no answer and leads to the prompt.
            If Variabili.Rdat <> "" Then
                Return True
            End If

            Dim ss As String, risp As Object
            ss = "Board Not Ready" & Chr(10) & "Check serial !"
            risp = MsgBox(ss, MsgBoxStyle.Exclamation + MsgBoxStyle.RetryCancel, "Serial")
            Call Led(1)
            Call Led(2)
            Call Led(3)
            If risp <> MsgBoxResult.Retry Then Exit Do
            FrmSeriale.Timer6.Enabled = False
            FrmSeriale.Timer6.Stop()
        Loop
        Return False
    End Function

	''' <summary>
	''' Finds the next entry from Cntadd onward that is due and transmits it. If it runs past
	''' Addmax, it wraps Cntadd to 0 and only re-enables Timer1.
	''' </summary>
	Sub Sloop()
again:
		Dim riga As String
		Dim s1, S2, s3 As String
        Dim s4 As String
        Dim s5 As String
        Dim n1 As Object
		Dim nl As Object
		Dim Nu As String
		Dim nt As Byte
		riga = Variabili.Addloop(Variabili.Cntadd)
		n1 = Asc(Mid(riga, 6, 1))
		' Flag bit 2 marks an entry for polling; entries without it are skipped.
		If n1 And 2 Then
			nl = Asc(Mid(riga, 4, 1))
			' A zero countdown or a pending write (flag bit 128) sends on every pass. Otherwise
			' the high nibble of byte 4 counts down by 16 per pass.
			If nl <> 0 And (n1 And 128) = 0 Then
				If (nl And 240) <> 0 Then
					nl = nl - 16
					Mid(riga, 4) = Chr(nl)
					Variabili.StringaFissa.Value = riga
					Variabili.Addloop(Variabili.Cntadd) = Variabili.StringaFissa.Value
					GoTo Prodim
				Else
					' When the high nibble reaches zero, the low nibble is copied into both
					' nibbles and the entry is sent. With 0x03 it becomes 0x33, then skips 0x23,
					' 0x13 and 0x03, so it sends every fourth pass.
					Nu = Hex(nl)
					nl = Val("&H" & Left(Nu, 1) & Left(Nu, 1))
					GoTo Prodim2
				End If
			End If
		Else
			GoTo Prodim
		End If
Prosegui: 'legge il canale
        s1 = Mid(riga, 1, 1)
        S2 = Mid(riga, 2, 1)
        s3 = Mid(riga, 3, 1)
        s4 = Mid(riga, 7, 1)
        ' The low nibble of the command gives the data length, so nt = 1 sends 2 data bytes from
        ' byte 8.
        nt = Asc(s3) And 15
        s5 = Mid(riga, 8, nt + 1)
        ' A pending write is sent once: bit 7 is set on the command byte and cleared in the flags
        ' saved below.
        If n1 >= 128 Then
            s3 = Chr(Asc(s3) Or &H80)
            n1 = n1 And &H7F
        End If
        Variabili.Tuni = s4
        Variabili.Tcmd = s3
        Variabili.TAddL = S2
        Variabili.TAddH = s1
        Variabili.Tdat = s5
        Variabili.NUdat = Asc(s3) And &HF
        Mid(riga, 6) = Chr(n1)
        Variabili.StringaFissa.Value = riga
        Variabili.Addloop(Variabili.Cntadd) = Variabili.StringaFissa.Value
        Starttx()
        FrmSeriale.Timer1.Enabled = True
        Exit Sub
Prodim: ' prosegue nel loop
        Variabili.Cntadd = Variabili.Cntadd + 1
        If Variabili.Cntadd <= Variabili.Addmax Then GoTo again
        'chiude il loop
        Variabili.Cntadd = 0
        FrmSeriale.Timer1.Enabled = True
        Exit Sub
Prodim2:
        Mid(riga, 4) = Chr(nl)
        Variabili.StringaFissa.Value = riga
        Variabili.Addloop(Variabili.Cntadd) = Variabili.StringaFissa.Value
        GoTo Prosegui
    End Sub

    ''' <summary>
    ''' Builds a frame of command, unit, address low and address high, then any data, then an 8-bit
    ''' checksum. In demo mode the data is echoed back at once as the reply.
    ''' </summary>
    Sub Starttx()
        Dim buffer(100) As Byte
        Dim i As Object, n As Object
        Dim s As String
        Dim no As Object, sdat As Object
        Try
            FrmSeriale.Timer3.Enabled = False
            FrmSeriale.Timer3.Enabled = True

            Call Led(4)
            Call Led(5)
            Variabili.Sbusy = False
            no = Asc(Variabili.Tcmd)
            ' Keeps only NUdat + 1 data bytes.
            Variabili.Tdat = Left(Variabili.Tdat, Variabili.NUdat + 1)
            ' Example: command 0x81, unit 1, low 0x10, high 0 sum to 0x92. A data byte 0x05 then
            ' makes the checksum 0x97.
            Variabili.TCk = (no + Asc(Variabili.Tuni) + Asc(Variabili.TAddL) + Asc(Variabili.TAddH)) And &HFF
            ' Commands below 127 are reads and carry no data. Higher codes, such as those marked
            ' by Sloop, include the data bytes in both frame and checksum.
            If no < 127 Then
                s = Variabili.Tcmd & Variabili.Tuni & Variabili.TAddL & Variabili.TAddH & Chr(Variabili.TCk)
                sdat = Len(s)
                For i = 0 To sdat - 1
                    buffer(i) = Asc(Mid(s, i + 1, 1))
                Next
            Else
                Variabili.Dck = 0
                For n = 0 To Variabili.NUdat
                    Variabili.Dck = Variabili.Dck + Asc(Mid(Variabili.Tdat, n + 1, 1))
                Next
                Variabili.TCk = (Variabili.TCk + Variabili.Dck) And &HFF
                s = Variabili.Tcmd & Variabili.Tuni & Variabili.TAddL & Variabili.TAddH & Variabili.Tdat & Chr(Variabili.TCk)
                sdat = Len(s)
                For i = 0 To sdat - 1
                    buffer(i) = Asc(Mid(s, i + 1, 1))
                Next
            End If
            ' Demo mode calls Tloop directly, so a cycle completes without the port.
            If CostantiCheck.Demo Then
                FrmSeriale.Timer4.Enabled = False
                FrmSeriale.Timer4.Enabled = True
                Call Led(5)
                Call Led(3)
                Variabili.Rdat = Variabili.Tdat
                Call Tloop()
            Else
                FrmSeriale.Timer2.Enabled = True
                Variabili.puntatore = 0
                ' With a closed port nothing is written and Timer6 is not started. An IOException
                ' on write is dropped.
                If FrmSeriale.SerialPort1.IsOpen = False Then Exit Sub
                FrmSeriale.Timer6.Enabled = True
                FrmSeriale.Timer6.Start()
                Try
                    FrmSeriale.SerialPort1.Write(buffer, 0, Len(s))
                Catch ioEx As System.IO.IOException
                End Try
            End If
        Catch ex As Exception
            FrmSeriale.Timer6.Enabled = True
            FrmSeriale.Timer6.Start()
        End Try

    End Sub

    ''' <summary>
    ''' Online, it adds one subscriber to the entry in byte 5 and sets flag bits 2 and 4 so Sloop
    ''' polls it. Offline, it reads the value from DatiEeprom and shows it at once.
    ''' </summary>
    Sub Ondat(ByVal Nadd)
        Dim n, No, c1, nl, l, kd, l1 As Object
        Dim Nu As String
        Dim T1 As Long
        If Variabili.Connect = True Then
            If Nadd = 0 Then
                System.Diagnostics.Debugger.Break()
            End If
            Dim rlo As String
            rlo = "                       "
            rlo = Variabili.Addloop(Nadd)
            l1 = Asc(Mid(rlo, 5, 1))
            c1 = Asc(Mid(rlo, 6, 1))
            c1 = c1 Or &H6 'codice abilitazione
            l1 = l1 + 1
            Mid(rlo, 5) = Chr(l1)
            Mid(rlo, 6) = Chr(c1)
            Variabili.StringaFissa.Value = rlo
            Variabili.Addloop(Nadd) = Variabili.StringaFissa.Value

        Else
            Variabili.Addr = GetAddr(Nadd)
            Nu = Hex(Asc(Mid(Variabili.Addloop(Nadd), 3, 1)))
            ' The last hex digit of the command byte selects 1, 2 or 3 little-endian bytes. For
            ' example, bytes 0x34 and 0x12 with NByte 1 give 4660. Any other length leaves T1 at
            ' 0.
            Variabili.NByte = Val("&H" & Mid(Nu, Len(Nu), 1))
            Select Case Variabili.NByte
                Case Is = 0
                    T1 = Variabili.DatiEeprom(Variabili.Addr)
                Case Is = 1
                    n = Variabili.DatiEeprom(Variabili.Addr)
                    No = Variabili.DatiEeprom(Variabili.Addr + 1)
                    T1 = (No * 256) + n
                Case Is = 2
                    nl = Variabili.DatiEeprom(Variabili.Addr)
                    l = Variabili.DatiEeprom(Variabili.Addr + 1)
                    kd = Variabili.DatiEeprom(Variabili.Addr + 2)
                    T1 = (kd * &H10000) + (l * 256) + nl
            End Select
            SendDato(Nadd, T1)
        End If
    End Sub

    ''' <summary>
    ''' Removes one subscriber from byte 5, never going below zero.
    ''' </summary>
    Sub Offdat(ByVal Nadd)
        Dim c1, n1, l1 As Object
        Dim l As String
        Dim rlo As String

        rlo = Variabili.Addloop(Nadd)
        c1 = Asc(Mid(rlo, 5, 1))
        ' The last subscriber clears flag bits 1, 2 and 4 and the countdown's high nibble, so
        ' polling stops.
        If c1 = 1 Then
            n1 = Asc(Mid(rlo, 4, 1))
            l1 = Asc(Mid(rlo, 6, 1))
            l = Chr(l1 And &HF8)
            Mid(rlo, 6) = l
            Mid(rlo, 4) = Chr(n1 And &HF)
        End If
        c1 = c1 - 1
        If c1 < 0 Then c1 = 0
        Mid(rlo, 5) = Chr(c1)
        Variabili.StringaFissa.Value = rlo
        Variabili.Addloop(Nadd) = Variabili.StringaFissa.Value
    End Sub

    ''' <summary>
    ''' Handles the reply to the entry at Cntadd, then always advances Cntadd, wrapping after
    ''' Addmax, and sets Sbusy.
    ''' </summary>
    Sub Tloop()
        Dim rlo As String
        Dim c1, l1 As Object
        rlo = Variabili.Addloop(Variabili.Cntadd)
        c1 = Asc(Mid(rlo, 6, 1))
        ' Replies for unpolled entries or empty replies are not stored.
        If (c1 And 2) = 0 Then
            GoTo Vai
        End If
        If Variabili.Rdat = "" Then GoTo Vai2
        c1 = c1 Or 1
        ' Bit 1 marks the data valid for OkDat. Bit 2 is cleared after this reply when bit 0x20 or
        ' 0x40 is set, or when the countdown is zero, so such entries are read only once.
        If c1 And &H60 Then
            c1 = c1 And &HFD
        End If
        If (c1 And 4) = 0 Then
            System.Diagnostics.Debugger.Break()
            c1 = c1 And &HFD
        End If
        l1 = Asc(Mid(rlo, 4, 1))
        If l1 = 0 Then
            c1 = c1 And &HFD
        End If
        Mid(rlo, 6) = Chr(c1)

        Dim ss As String
        ss = Mid(rlo, 3, 1)
        ' Pads the reply with zero bytes so a short answer still fills the expected NUdat + 1 data
        ' bytes.
        Mid(rlo, 8) = Left(Variabili.Rdat & Chr(0) & Chr(0) & Chr(0), Variabili.NUdat + 1)
        Variabili.StringaFissa.Value = rlo
        Variabili.Addloop(Variabili.Cntadd) = Variabili.StringaFissa.Value
        SendDato(Variabili.Cntadd, Variabili.Rdat)
Vai2:
Vai:
        Variabili.Cntadd = Variabili.Cntadd + 1
        If Variabili.Cntadd > Variabili.Addmax Then
            Variabili.Cntadd = 0
        End If
        Variabili.Sbusy = True
    End Sub

    ''' <summary>
    ''' Turns the raw reply into Valore and writes it with the entry index into the Slabel1 and
    ''' Slabel0 labels of every open form except the two named ones.
    ''' </summary>
    Sub SendDato(ByVal Nadd As Long, ByVal Rdat As String)
        Static f As Integer
        Dim i As Object
        Dim t2 As Long
        Dim niof(50) As Object
        Dim nioa As Object
        Dim ni As Form
        If Variabili.NUdat <= 6 Then
            If Variabili.Connect Then
                For i = 0 To Variabili.NUdat
                    ' Reads little-endian. Appending Chr(0) makes a missing byte count as 0, so
                    ' Chr(&H34) & Chr(&H12) with NUdat 1 gives 4660.
                    t2 = t2 + Asc(Mid(Rdat, i + 1, 1) & Chr(0)) * 2 ^ (8 * i)
                Next i
                Variabili.Valore = t2
            Else
                ' Offline, Rdat holds the decimal text of the number passed in from Ondat.
                Variabili.Valore = CInt(Rdat)
            End If
        Else
            Variabili.Valore = Rdat
        End If
        Try
            f = 0
            ' Forms are copied into niof from index 1 first, so the loop below does not walk the
            ' live collection.
            For Each ni In My.Application.OpenForms
                f = f + 1
                niof(f) = ni
            Next ni
            Variabili.Aggiorna = True
            For i = 1 To f
                nioa = CType(niof(i), Form)
                If nioa.name <> "MDIForm" And nioa.Name <> "FrmSeriale" Then
                    With nioa
                        .Slabel0.Enabled = False
                        .Slabel1.Enabled = False
                        .Slabel1.Text = Variabili.Valore
                        ' Slabel0 is cleared before Nadd is assigned, so repeating the same entry
                        ' index still changes its text. It is set last, after Slabel1 already has
                        ' the new value.
                        .Slabel0.Text = ""
                        .Slabel0.Enabled = True
                        .Slabel0.Text = Nadd
                    End With
                End If
            Next i
            Variabili.Aggiorna = False
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Stores Ndat as data for a pending write to entry Nadd; Sloop sends it on its next pass.
    ''' </summary>
    Sub Newdat(ByVal Nadd, ByVal Ndat)
        Dim li, i2, i3, i4, n1, c1 As Object
        Dim rlo As String
        If Nadd = 0 Then
            System.Diagnostics.Debugger.Break()
        End If
        rlo = "                       "
        rlo = Variabili.Addloop(Nadd)
        n1 = Asc(Mid(rlo, 3, 1))
        n1 = n1 And &HF
        ' Numbers are split into four little-endian bytes at positions 8 to 11. For example, 300
        ' becomes 44, 1, 0, 0.
        If n1 <= 3 Then
            li = Ndat \ &H1000000
            i2 = (Ndat - (li * &H1000000)) \ &H10000
            i3 = (Ndat - (li * &H1000000) - (i2 * &H10000)) \ &H100
            i4 = Ndat - (li * &H1000000) - (i2 * &H10000) - (i3 * &H100)
            Mid(rlo, 8) = Chr(i4)
            Mid(rlo, 9) = Chr(i3)
            Mid(rlo, 10) = Chr(i2)
            Mid(rlo, 11) = Chr(li)
        Else
            ' Mid only overwrites existing characters, so text longer than the 4 data bytes is cut
            ' at the record's end.
            Mid(rlo, 8) = Ndat
        End If
        c1 = Asc(Mid(rlo, 6, 1))
        Dim ss As String
        ' Sets bit 128 (pending write) and bits 2 and 4 (polling), and clears bit 1, so OkDat
        ' reads False until the board answers.
        ss = Chr((c1 Or &H86) And &HFE)
        Mid(rlo, 6, 1) = ss
        Variabili.StringaFissa.Value = rlo
        Variabili.Addloop(Nadd) = Variabili.StringaFissa.Value

    End Sub

    ''' <summary>
    ''' True once Tloop has stored a reply for the entry and no newer write is pending.
    ''' </summary>
    Function OkDat(ByVal Nadd) As Boolean
        Dim rlo As String
        rlo = Variabili.Addloop(Nadd)
        OkDat = (Asc(Mid(rlo, 6, 1)) And 1) <> 0
    End Function

End Module
