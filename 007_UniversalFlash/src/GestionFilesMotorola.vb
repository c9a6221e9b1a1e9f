' Reads a Motorola S-record file, checks its lines, works out which micro type the image belongs
' to from its lowest address and a signature record, and loads the data bytes into the shared
' flashdata array. OpenMotorola runs checkfile first, which sets startaddress, endaddress,
' microFile and presente. Only then does it run loadfileS19, which sizes flashdata from those
' bounds, reads build fields and the checksum range from fixed addresses, and writes a summary to
' the main form. MakeISO must run after both, because it uses EMU, microFile, ccheck, LOCCHK,
' ind_lim and ind_upg left by them. It rewrites the loaded file as .S19, .HEX and, for micro types
' 5 to 7, .UPG copies, each with a new S0 name record and patched checksum words.
Option Strict Off
Option Explicit On
Imports System.IO
Module GestionFilesMotorola
    ''' <summary>
    ''' For micro type 7, the highest end address of any data record lying below &amp;H1800; it
    ''' stays 0 for other types.
    ''' </summary>
    Public end870 As Long
    ''' <summary>
    ''' For micro type 7, the lowest data record start at or above &amp;H1860; for other types a
    ''' copy of startaddress.
    ''' </summary>
    Public startaddp As Long
    ''' <summary>
    ''' Late-bound build fields read from flash in loadfileS19 and reused by MakeISO to form the
    ''' output name; CODSCH is a big-endian word, the others single bytes.
    ''' </summary>
    Dim CODSCH, NFIVER, NFIRVS, NBETA As Object
    ''' <summary>
    ''' End address, read from the word at &amp;H186D, of the extra checksum span that starts at
    ''' &amp;H870.
    ''' </summary>
    Dim CK870E As Long
    ''' <summary>
    ''' Returns False and loads nothing when checkfile rejects the file; otherwise loadfileS19 fills
    ''' flashdata from the bounds checkfile has just found.
    ''' </summary>
    Public Function OpenMotorola(ByVal FilePath As String) As Boolean
        If checkfile(FilePath) = False Then
            OpenMotorola = False
            Exit Function
        End If
        loadfileS19(FilePath)
        OpenMotorola = True
    End Function
    ''' <summary>
    ''' Makes three passes over the lines: the first validates records and finds the address bounds,
    ''' the second runs only for type 7, and the third looks for the signature record. On any
    ''' failure it shows a message and returns the default False, with the globals already set left
    ''' as they are.
    ''' </summary>
    Public Function checkfile(ByVal FilePath As String) As Boolean
        Dim i As Integer, indirizzo As Long, locprogend As Long, n As Long = 0
        ' presente and Cod_VerBoard are reset so values from a previously loaded file do not carry
        ' over.
        presente = False
        MDIForm.Label5.Text = "Loading file, please wait"
        MDIForm.Label5.Visible = True
        Cod_VerBoard = ""
        Dim Lines() As String = System.IO.File.ReadAllLines(FilePath)
        ' The bounds start inverted (&HFFFFFF and 0) so the first data record sets both; an image
        ' with no data records keeps startaddress above endaddress.
        startaddress = 16777215
        endaddress = 0
        startaddp = 16777215
        end870 = 0
        MDIForm.ProgressBar1.Maximum = Lines.Length
        n = 0

        'PRIMO CONTROLLO
        Dim lenmax As Byte, checksum As Integer, locaddress As Long, record As String, cinque As String
        Dim len2 As Integer, j As Byte
        For Each line As String In Lines
            ' Any line not starting with S rejects the whole file, blank lines included.
            If Left(line, 1) <> "S" Then GoTo noa
            record = Mid(line, 2, 1)
            ' The first line must be an S0 header; any other record type there jumps to the hex
            ' error.
            If n = 0 And record <> 0 Then GoTo nob
            Select Case record
                Case "0"
                    ' Takes five bytes (ten hex digits) starting at character offset 12, past the
                    ' type, count, address and first two data bytes, and appends them to
                    ' Cod_VerBoard as characters.
                    line = line.Substring(12, 10)
                    i = 0
                    Do
                        Cod_VerBoard = Cod_VerBoard & Chr(Val("&H" & line.Substring(i, 2)))
                        i += 2
                    Loop Until i > 9
                Case "1", "2", "3"
                    ' Inverting the stored checksum byte gives the low byte of the sum it
                    ' protects; it must match what GestioneFilesBrilanix.checkByte returns for the
                    ' count, address and data digits, or the file is rejected.
                    cinque = Hex(((Not CLng("&H" & Right(line, 2))) And 255))
                    checksum = Val("&H" & cinque)
                    j = GestioneFilesBrilanix.checkByte(Mid(line, 3, Len(line) - 4))
                    If checksum <> j Then GoTo noa
                    ' Record type 1, 2 or 3 means 2, 3 or 4 address bytes, that is lenmax + 1.
                    lenmax = Val(record)
                    ' The data byte count is the count field minus the address bytes and the
                    ' checksum byte; e.g. an S1 with count &H13 holds 19 - 2 - 1 = 16 data bytes.
                    len2 = Val("&H" & line.Substring(2, 2)) - lenmax - 2
                    locaddress = "&H" & line.Substring(4, (lenmax + 1) * 2)


                    ' Last address the record writes; e.g. 16 bytes at &H1860 end at &H186F.
                    indirizzo = locaddress + len2 - 1
                    If indirizzo > endaddress Then endaddress = indirizzo
                    If locaddress < startaddress Then startaddress = locaddress
                Case "7", "8", "9"
                    ' A termination record is accepted only where its first identical occurrence
                    ' in Lines is the last line.
                    If Array.IndexOf(Of String)(Lines, line) <> Lines.Length - 1 Then GoTo noa 'se l'ultima linea è un record finale non ho problemi
                ' Other record types, such as S5, are counted but not checked.
                Case Else
            End Select
            MDIForm.ProgressBar1.Value += 1
            n += 1
        Next
        'CONTROLLO TIPO FILE

        Select Case startaddress
            ' The lowest data address picks the micro type: &H860 gives 8, &H870 or &H1860 give 7,
            ' &HC000 gives 6, anything else gives 0. These match the checksum word addresses
            ' loadfileS19 uses for types 8, 7 and 6.
            Case 2144
                microFile = 8
            Case 2160, 6240
                microFile = 7
            Case 49152
                microFile = 6
            Case Else
                microFile = 0
        End Select
        '********************************************************** TROVA inizio indirizzo flessibile per file flessibili
        Lines = System.IO.File.ReadAllLines(FilePath)
        ' A type 7 image may hold a low block below &H1800 and a main block from &H1860; this pass
        ' records the end of the first and the start of the second.
        If microFile = 7 Then
            For Each line As String In Lines
                If Left(line, 1) <> "S" Then GoTo noa
                record = Mid(line, 2, 1)
                Select Case record
                    Case "1", "2", "3"
                        lenmax = Val(record)
                        len2 = Val("&H" & line.Substring(2, 2)) - lenmax - 2
                        locaddress = "&H" & line.Substring(4, (lenmax + 1) * 2)
                        locprogend = locaddress + len2 - 1
                        If locprogend < &H1800 And locprogend > end870 Then end870 = locprogend
                        If locaddress >= &H1860 And locaddress < startaddp Then startaddp = locaddress
                    Case Else
                End Select
            Next
        Else
            startaddp = startaddress

        End If

        '********************************************************** TROVA primo indirizzo dell'ultimo modulo
        Lines = System.IO.File.ReadAllLines(FilePath)
        ' Sets presente when a known signature record is found, and for type 8 narrows microFile
        ' to 1-4 from that record.
        For Each line As String In Lines
            If Left(line, 1) <> "S" Then GoTo noa
            record = Mid(line, 2, 1)
            Select Case record
                Case "1", "2", "3"
                    lenmax = Val(record)
                    len2 = Val("&H" & line.Substring(2, 2)) - lenmax - 2
                    locaddress = "&H" & line.Substring(4, (lenmax + 1) * 2)
                    locprogend = locaddress + len2 - 1
                    If microFile = 8 Then
                        ' Only records starting at &HF800, &H8400, &H4400 or &H2400 are
                        ' candidates, and only until one has matched.
                        If Not presente And (locaddress = &HF800 Or locaddress = &H8400 Or locaddress = &H4400 Or locaddress = &H2400) Then
                            ' InStr is 1-based, so > 1 requires the signature somewhere after the
                            ' leading S.
                            If InStr(1, line, "C7FE096E111D6E001F4FC7FFFF", CompareMethod.Text) > 1 Then
                                presente = True
                                ' Characters 31-32 hold data byte 11 of an S1 record. FF or F8
                                ' gives type 4, 84 gives 3, 44 gives 2 and 24 gives 1, matching
                                ' the high byte of the candidate addresses. Any other value leaves
                                ' type 8 with presente set.
                                FLBPR = Mid(line, 31, 2)
                                Select Case FLBPR
                                    Case "FF"
                                        microFile = 4
                                    Case "F8"
                                        microFile = 4
                                    Case "84"
                                        microFile = 3
                                    Case "44"
                                        microFile = 2
                                    Case "24"
                                        microFile = 1
                                End Select
                            End If
                        End If
                    End If
                    ' A record starting at &HFA00 marks the image as present for any micro type
                    ' and leaves microFile unchanged.
                    If Not presente And locaddress = &HFA00 Then presente = True
                Case Else
            End Select
        Next
        MDIForm.ProgressBar1.Value = 0
        MDIForm.Label5.Text = "File loaded"
        checkfile = True
        Exit Function
' Error exits return the default False and do not roll back the bounds or microFile already set.
noa:
        MsgBox("Not a valid  file", MsgBoxStyle.Exclamation, "Error")
        MDIForm.ProgressBar1.Value = 0
        MDIForm.Label5.Visible = False
        Exit Function
nob:
        MsgBox("Error : Not a valid file hex", MsgBoxStyle.Exclamation, "Error")
        MDIForm.ProgressBar1.Value = 0
        MDIForm.Label5.Visible = False
        Exit Function
    End Function
    ''' <summary>
    ''' Expects checkfile to have run on the same file, since it relies on its bounds, microFile,
    ''' presente and FLBPR and does not recheck record checksums.
    ''' </summary>
    Sub loadfileS19(ByVal FilePath As String)
        ' flashdata spans 0 to endaddress, so record addresses index it directly.
        ReDim flashdata(endaddress)
        Dim Locro As String, microFileD As String, LOC_NBETAd As String
        Dim i As Long, i2 As Long
        ' Gaps between records inside the image read as &HFF.
        For i = startaddress To endaddress
            flashdata(i) = &HFF
        Next i
        Dim Lines() As String = System.IO.File.ReadAllLines(FilePath)
        MDIForm.ProgressBar1.Maximum = Lines.Length
        Dim record As String, line As String
        Dim lenmax As Byte, len2 As Integer, locaddress As Long, locprogend As Long, toByte As String

        For Each line In Lines
            record = Mid(line, 2, 1)
            If record = "1" Or record = "2" Or record = "3" Then
                lenmax = Val(record)
                len2 = Val("&H" & line.Substring(2, 2)) - lenmax - 2
                locaddress = "&H" & line.Substring(4, (lenmax + 1) * 2)
                locprogend = locaddress + len2 - 1

                For i2 = 0 To len2 - 1
                    ' Data digits start after "S", the type and the count (4 characters) plus the
                    ' address digits; e.g. S1 data begin at character offset 8.
                    toByte = line.Substring((lenmax + 1) * 2 + 4 + i2 * 2, 2)
                    flashdata(locaddress + i2) = Val("&H" & line.Substring((lenmax + 1) * 2 + 4 + i2 * 2, 2))
                Next
            End If
        Next
        '********************************************************** TROVA indirizzi limite da leggere per codifica e upgrade APxx
        If presente Then
            ' Everything up to the log section runs only when presente is set; otherwise EMU,
            ' ccheck and the check addresses are not set by this call.
            Select Case microFile
                Case 1
                    ' For types 1-4 the .HEX output stops just below the signature record's
                    ' address, e.g. &H2400 - 1 for type 1.
                    ind_lim = &H23FF
                Case 2
                    ind_lim = &H43FF
                Case 3
                    ind_lim = &H83FF
                Case 4
                    ind_lim = &HF7FF
                Case Else
                    ' Other types take the limit from the big-endian word at &HF9FA minus 1, e.g.
                    ' bytes &H40, &H00 give &H3FFF; ind_upg is set only on this path.
                    ind_lim = 256# * CDbl(flashdata(&HF9FA)) + CDbl(flashdata(&HF9FB)) - 1
                    ind_upg = &HFA00
            End Select
            '********************************************************** TROVA indirizzi dei dati per il VIN AC, AFC (AW60), A08 NB+MB1
            Select Case microFile
                ' Build fields sit just after the checksum words: from &H1866 for types 5 and 7,
                ' from &HC006 for type 6.
                Case 5, 7
                    LOC_CODSCH = &H1866
                    LOC_NFIVER = &H1868
                    LOC_NFIRVS = &H186A
                    LOC_NBETA = &H186B
                Case 6
                    LOC_CODSCH = &HC006
                    LOC_NFIVER = &HC008
                    LOC_NFIRVS = &HC00A
                    LOC_NBETA = &HC00B
            End Select

            ' A field outside the loaded range aborts the load before EMU, ccheck or the summary
            ' are produced.
            If microFile = 6 Or microFile = 7 Or microFile = 5 Then
                Locro = ""
                If LOC_CODSCH < startaddress Or LOC_CODSCH > endaddress Then Locro = "CODSCH "
                If LOC_NFIVER < startaddress Or LOC_NFIVER > endaddress Then Locro = Locro & "NFIVER "
                If LOC_NFIRVS < startaddress Or LOC_NFIRVS > endaddress Then Locro = Locro & "NFIRVS "
                If LOC_NBETA < startaddress Or LOC_NBETA > endaddress Then Locro = Locro & "NBETA "
                If Locro <> "" Then
                    MsgBox("Errore: " & vbNewLine & "Address out of range: " & Locro, MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End If
            '********************************************************** legge CODSCH e altri parametri (A08 NB, MB1-4 e VIN AC, AFC (AW60)

            EMU = False
            Select Case microFile
                Case 5, 6, 7
                    ' CODSCH is big-endian; e.g. bytes &H12, &H34 give &H1234.
                    CODSCH = 256 * flashdata(LOC_CODSCH) + flashdata(LOC_CODSCH + 1)
                    NFIVER = flashdata(LOC_NFIVER)
                    NFIRVS = flashdata(LOC_NFIRVS)
                    NBETA = flashdata(LOC_NBETA)
                    ' For types 5-7 an image is EMU when both bytes are still &HFF; for types 1-4,
                    ' EMU follows an FF byte in the signature record.
                    If NFIRVS = &HFF And NBETA = &HFF Then EMU = True
                Case 1, 2, 3, 4
                    If FLBPR = "FF" Then EMU = True

            End Select
            '********************************************************** TROVA indirizzi check per programmazione AW60 e A08 NB e MB 1-4
            Select Case microFile
                ' LOCCHK, LOCSTA and LOCEND are consecutive big-endian words: where the checksum
                ' is written, then the first and last address of the summed range. Types 8 and 1-4
                ' use &H860, type 6 uses &HC000, and types 5, 7 and all others use &H1860.
                Case 8
                    LOCCHK = &H860
                    LOCSTA = &H862
                    LOCEND = &H864
                Case 1
                    LOCCHK = &H860
                    LOCSTA = &H862
                    LOCEND = &H864
                Case 2
                    LOCCHK = &H860
                    LOCSTA = &H862
                    LOCEND = &H864
                Case 3
                    LOCCHK = &H860
                    LOCSTA = &H862
                    LOCEND = &H864
                Case 4
                    LOCCHK = &H860
                    LOCSTA = &H862
                    LOCEND = &H864
                Case 5
                    LOCCHK = &H1860
                    LOCSTA = &H1862
                    LOCEND = &H1864
                Case 6
                    LOCCHK = &HC000
                    LOCSTA = &HC002
                    LOCEND = &HC004
                Case 7
                    LOCCHK = &H1860
                    LOCSTA = &H1862
                    LOCEND = &H1864
                Case Else
                    LOCCHK = &H1860
                    LOCSTA = &H1862
                    LOCEND = &H1864
            End Select
            '********************************************************** TROVA indirizzo checksum inizio e fine calcolo

            Locro = ""
            ' Only the two range words are checked; a range they name that lies outside flashdata
            ' is not checked here.
            If LOCSTA < startaddress Or LOCSTA > endaddress Then Locro = "ROMSTRC "
            If LOCEND < startaddress Or LOCEND > endaddress Then Locro = Locro & "ROMSTPC "
            If Locro <> "" Then
                MsgBox("Errore. " & vbNewLine & "Checksum address out of range: " & Locro, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            startprog = 256 * flashdata(LOCSTA) + flashdata(LOCSTA + 1)
            endprog = 256 * flashdata(LOCEND) + flashdata(LOCEND + 1)

            ' QUI FACCIO IL CALCOLO DEL CHECK
            ccheck = 0
            ' Sums big-endian words from startprog while the word start is at most endprog - 2,
            ' keeping the total modulo 65536, so the byte at endprog is left out. E.g. startprog
            ' &H1000 and endprog &H1004 add the words at &H1000 and &H1002. The body always runs
            ' at least once.
            i = startprog
            If endprog Mod 2 <> 0 Then
                MsgBox("Errore: l'ultimo indirizzo per il calcolo del checksum deve essere pari", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Do
                ccheck = ccheck + 256 * flashdata(i)
                i += 1
                ccheck = ccheck + flashdata(i)
                ccheck = ccheck Mod 65536
                i += 1
            Loop Until i > (endprog - 2)
            '******  calcolo checksum per modulo A08 AC AFC
            If (microFile = 7 Or microFile = 5) And startaddress < &H1800 Then
                ' For types 5 and 7 with data below &H1800, the word at &H186D ends a second span
                ' from &H870. That span is added into the same ccheck by the same word rule;
                ' &HFFFF, or a value not above &H870, skips it.
                CK870E = 256 * (flashdata(&H186D)) + flashdata(&H186E)

                If CK870E <> 65535 And CK870E > &H870 Then
                    i = &H870
                    Do
                        ccheck = ccheck + 256 * flashdata(i)
                        i += 1
                        ccheck = ccheck + flashdata(i)
                        ccheck = ccheck Mod 65536
                        i += 1
                    Loop Until i > (CK870E - 2)
                End If

            End If
        End If

        ' A path containing ".hex" in any letter case skips the summary, leaving the text box and
        ' Button3 as they were.
        If InStr(FilePath, ".hex", CompareMethod.Text) Then Exit Sub
        '****************************************************** sezione LOG ********************************
        microFileD = vbNullString
        LOC_NBETAd = vbNullString

        Select Case microFile
            Case 0
                microFileD = "non riconosciuto"
            Case 8
                microFileD = "AP"
            Case 1
                microFileD = "AP08"
            Case 2
                microFileD = "AP16"
            Case 3
                microFileD = "AP32"
            Case 4
                microFileD = "AP64"
            Case 6
                microFileD = "AC16"
            Case 5, 7
                microFileD = "AC60, AW60" ' RVS e beta differenti nella definizione del nome hex
        End Select
        Locro = "Micro     " & microFileD
        ' The EMU, REV and checksum lines appear, and Button3 is enabled, only for a recognised
        ' type with presente set.
        If microFile > 0 And presente Then
            If EMU Then
                Locro = Locro & vbNewLine & "EMU       " & CStr(1)
            Else
                Locro = Locro & vbNewLine & "EMU       " & CStr(0)
            End If


            If microFile = 7 Or microFile = 5 Or microFile = 6 Then
                Locro = Locro & vbNewLine & "REV       "
                ' The REV name is built from these parts: the low 12 bits of CODSCH as four
                ' decimal digits, a letter from its top four bits (0 gives A), and a letter from
                ' NFIVER. Then come NFIRVS and any nonzero NBETA as two digits each, keeping only
                ' the last two digits. E.g. CODSCH &H1234, NFIVER 2, NFIRVS 5, NBETA 0 give
                ' FW0564BC_05.
                LOC_NBETAd = LOC_NBETAd & "FW" & Right("0000" & CStr(CODSCH And 4095), 4) '' 4095 corrisponde a 0000111111111111
                LOC_NBETAd = LOC_NBETAd & Chr(65 + CODSCH \ 4096) & Chr(65 + NFIVER)
                LOC_NBETAd = LOC_NBETAd & "_" & Right("0" & CStr(NFIRVS), 2)
                If NBETA <> 0 Then LOC_NBETAd = LOC_NBETAd & "B" & Right("0" & CStr(NBETA), 2)
                Locro = Locro & LOC_NBETAd
            End If

            ' ccheck is shown as four hex digits.
            Locro = Locro & vbNewLine & vbNewLine & "CHECKSUM:  " & Right("0000" & Hex(ccheck), 4)
            MDIForm.Button3.Enabled = True
        End If
        MDIForm.TextBox1.Text = Locro
    End Sub
    ''' <summary>
    ''' Every line of fileloaded goes to .S19; .HEX is filtered by ind_lim and, for types 5-7, .UPG
    ''' by ind_upg. The S0 line is replaced by the name, and the S1 record holding LOCCHK gets
    ''' ccheck.
    ''' </summary>
    Sub MakeISO()
        Dim address As Long, locprogend As Long, lensum As Integer, n As Integer
        Dim i As Long
        Dim Lines() As String
        Dim line As String
        Dim toByte = ""
        ' EMU images are refused before any file is written.
        If EMU Then
            MsgBox("Errore:   EMU = 1", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        'UPGRADE
        If microFile = 5 Or microFile = 6 Or microFile = 7 Then
            ' The upgrade checksum uses the same word-sum rule as ccheck, over the range named by
            ' the big-endian words at &HF9FA and &HF9FC.
            startupg = 256# * CDbl(flashdata(&HF9FA)) + CDbl(flashdata(&HF9FB))
            endupg = 256# * CDbl(flashdata(&HF9FC)) + CDbl(flashdata(&HF9FD))
            ucheck = 0
            i = startupg
            Do
                ucheck = ucheck + 256 * flashdata(i)
                i += 1
                ucheck = ucheck + flashdata(i)
                ucheck = ucheck Mod 65536
                i += 1
            Loop Until i > (endupg - 2)
        End If
        ' Types 1-4 take the name from FrmISOName, and an empty nomeISO cancels; other types get
        ' the same name format as the REV line.
        If microFile = 1 Or microFile = 2 Or microFile = 3 Or microFile = 4 Then
            FrmISOName.ShowDialog()
            MDIForm.Refresh()
            If nomeISO = "" Then Exit Sub
        Else
            nomeISO = "FW" & Right("0000" & CStr(CODSCH And 4095), 4)
            nomeISO = nomeISO & Chr(65 + CODSCH \ 4096) & Chr(65 + NFIVER)
            nomeISO = nomeISO & "_" & Right("0" & CStr(NFIRVS), 2)
            If NBETA <> 0 Then nomeISO = nomeISO & "B" & Right("0" & CStr(NBETA), 2)
        End If

        ' Dir returns "" when outdir does not exist as a directory.
        If Dir(outdir, FileAttribute.Directory) = "" Then
            MsgBox("Impossibile trovare il percorso per i file ISO", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        outfile = outdir & "\" & nomeISO


        ' fileloaded is read again, so the outputs keep its record order and only the patched
        ' records differ.
        Lines = System.IO.File.ReadAllLines(fileloaded)
        For Each line In Lines
            ' The S0 line opens each output with append False, replacing any earlier file of that
            ' name; checkfile requires S0 first, so all later appends land in fresh files.
            If Left(line, 2) = "S0" Then
                ' The new count covers the two address bytes, the name bytes and the checksum
                ' byte.
                lensum = Len(nomeISO) + 3
                toByte = "S0" & Right("0" & Hex(lensum), 2) & "0000"
                For i = 1 To Len(nomeISO)
                    toByte = toByte & Right("0" & Hex(Asc(Mid(nomeISO, i, 1))), 2)
                Next
                n = 0
                For i = 0 To lensum - 1
                    ' The checksum is the inverted low byte of the sum of the count, address and
                    ' data bytes; e.g. name "AB" gives S00500004142, with sum &H88 and checksum
                    ' &H77.
                    n = ((n + Val("&H" & Mid(toByte, 3 + 2 * i, 2))) And &HFF)
                Next
                toByte = toByte & Right("0" & Hex(n Xor &HFF), 2)
                My.Computer.FileSystem.WriteAllText(outfile & ".S19", toByte & vbCrLf, False, System.Text.ASCIIEncoding.ASCII)
                My.Computer.FileSystem.WriteAllText(outfile & ".HEX", toByte & vbCrLf, False, System.Text.ASCIIEncoding.ASCII)
                If microFile = 5 Or microFile = 6 Or microFile = 7 Then
                    My.Computer.FileSystem.WriteAllText(outfile & ".UPG", toByte & vbCrLf, False, System.Text.ASCIIEncoding.ASCII)
                End If
            ElseIf Left(line, 2) = "S1" Then
                ' se ci sono settori di programmazione 
                lensum = Val("&H" & Mid(line, 3, 2)) - 3
                ' The S1 data count is the count field minus the two address bytes and the
                ' checksum byte; the address is the four hex digits after the count.
                address = "&H" & Mid(line, 5, 4)
                ' The record holding LOCCHK is rebuilt with ccheck's four hex digits in place of
                ' the two bytes at LOCCHK. It goes to every output whatever ind_lim and ind_upg
                ' are.
                If LOCCHK >= address And LOCCHK <= address + lensum Then
                    toByte = Left(line, 8)
                    For i = address To address + lensum - 1
                        If i = LOCCHK Then
                            toByte = toByte & Right("0000" & Hex(ccheck), 4)
                            ' Skips the second byte of the word, since the four digits already
                            ' cover it.
                            i += 1
                        Else
                            toByte = toByte & Mid(line, 9 + 2 * (i - address), 2)
                        End If
                    Next
                    n = 0
                    ' Sums the Len(toByte) \ 2 - 1 byte pairs after "S1" (count, address and data)
                    ' before the new checksum is appended.
                    For i = 0 To Len(toByte) \ 2 - 2
                        n = ((n + Val("&H" & Mid(toByte, 3 + 2 * i, 2))) And &HFF)
                    Next
                    toByte = toByte & Right("0" & Hex(n Xor &HFF), 2)
                    My.Computer.FileSystem.WriteAllText(outfile & ".S19", toByte & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                    My.Computer.FileSystem.WriteAllText(outfile & ".HEX", toByte & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                    If microFile = 5 Or microFile = 6 Or microFile = 7 Then
                        My.Computer.FileSystem.WriteAllText(outfile & ".UPG", toByte & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                    End If
                Else ' se invece non ci sono settori di programmazione
                    My.Computer.FileSystem.WriteAllText(outfile & ".S19", line & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                    ' The test uses the record's start address, so a record starting below ind_lim
                    ' is kept whole in .HEX.
                    If address < ind_lim Then
                        My.Computer.FileSystem.WriteAllText(outfile & ".HEX", line & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                    End If
                    ' Records starting below ind_upg go to .UPG. The record holding &HF9FE is
                    ' rebuilt to carry ucheck and a new record checksum, the same way as the
                    ' LOCCHK patch.
                    If (microFile = 5 Or microFile = 6 Or microFile = 7) And address < ind_upg Then

                        ' correzione CHECKSUM UPG

                        If &HF9FE >= address And &HF9FE <= address + lensum Then
                            ' qui correggo i byte  F9FE e F9FF aggiungendo nuoevamente checksum
                            toByte = Left(line, 8)
                            For i = address To address + lensum - 1
                                If i = &HF9FE Then
                                    toByte = toByte & Right("0000" & Hex(ucheck), 4)
                                    i += 1
                                Else
                                    toByte = toByte & Mid(line, 9 + 2 * (i - address), 2)
                                End If
                            Next
                            n = 0
                            For i = 0 To Len(toByte) \ 2 - 2
                                n = ((n + Val("&H" & Mid(toByte, 3 + 2 * i, 2))) And &HFF)
                            Next
                            toByte = toByte & Right("0" & Hex(n Xor &HFF), 2)

                            My.Computer.FileSystem.WriteAllText(outfile & ".UPG", toByte & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                        Else
                            My.Computer.FileSystem.WriteAllText(outfile & ".UPG", line & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                        End If

                    End If

                End If
            Else
                ' S2, S3, termination and other records are copied unchanged to every output, with
                ' no address filter.
                My.Computer.FileSystem.WriteAllText(outfile & ".S19", line & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                My.Computer.FileSystem.WriteAllText(outfile & ".HEX", line & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                If microFile = 5 Or microFile = 6 Or microFile = 7 Then
                    My.Computer.FileSystem.WriteAllText(outfile & ".UPG", line & vbCrLf, True, System.Text.ASCIIEncoding.ASCII)
                End If

            End If

        Next
        ' The list shows the names just written, with .UPG only for types 5-7.
        MDIForm.ListBox2.Items.Clear()
        MDIForm.ListBox2.Items.Add(nomeISO & ".HEX")
        MDIForm.ListBox2.Items.Add(nomeISO & ".S19")
        If microFile = 5 Or microFile = 6 Or microFile = 7 Then MDIForm.ListBox2.Items.Add(nomeISO & ".UPG")

    End Sub
End Module
