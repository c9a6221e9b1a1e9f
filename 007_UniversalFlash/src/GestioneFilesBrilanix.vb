' Loads a Motorola S-record firmware file into an in-memory flash image and keeps a
' most-recent-files list in an .ini file. getInfoFile writes the list and UpdateList rebuilds the
' File menu from it. OpenMHX clears FlashMem, SubBlock and TopBlock, then maps each S2 record
' through FindBlock, SetSubBlock and AggiornaTopBlock using the TabAddrBlock ranges. On the first
' S2 record whose checksum differs from the computed one, it reads a board code over the serial
' port with GetCode and checks it against the file name. TrovaDimensioneProgramma then turns the
' recorded extents into BlocchiTotali.
Option Strict Off
Module GestioneFilesBrilanix

    ''' <summary>
    ''' Holds only the name part of the last file that OpenMHX loaded successfully; a failed load
    ''' leaves the previous value.
    ''' </summary>
    Public FileName As String = ""

    ''' <summary>
    ''' Shows the file's last-write date and time, moves FilePath to the top of the recent list and
    ''' puts the file name in the window title.
    ''' </summary>
    Public Sub getInfoFile(ByVal FilePath As String)
        MDIForm.Label3.Text = FormatDateTime(System.IO.File.GetLastWriteTime(FilePath), DateFormat.ShortDate)
        MDIForm.Label4.Text = FormatDateTime(System.IO.File.GetLastWriteTime(FilePath), DateFormat.LongTime)

        ' The list lives in the parent of the per-user application data folder, because the last
        ' path segment is cut off, and the .ini is named after the assembly.
        Dim NomeCartella As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        NomeCartella = NomeCartella.Substring(0, NomeCartella.LastIndexOf("\"))
        Dim num As Byte
        Dim Lista() As String
        Dim fin As String

        If (System.IO.File.Exists(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini")) Then
            Lista = System.IO.File.ReadAllLines(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini")
            ' The file is first overwritten with FilePath alone, then up to four older entries
            ' that differ from it are appended, so the list holds at most five paths with the
            ' newest first; opening C from A,B,C,D,E gives C,A,B,D,E.
            My.Computer.FileSystem.WriteAllText(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini", FilePath + vbCrLf, False, System.Text.Encoding.Default)

            For Each fin In Lista
                If (num = 4) Then Exit For
                If (Not fin.Equals(FilePath)) Then
                    My.Computer.FileSystem.WriteAllText(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini", fin + vbCrLf, True, System.Text.Encoding.Default)
                    num = num + 1
                End If
            Next

        Else
            My.Computer.FileSystem.WriteAllText(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini", FilePath + vbCrLf, False, System.Text.Encoding.Default)
        End If
        MDIForm.Text = "Flash Brilanix / Motorola  -  " & FilePath.Substring(FilePath.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
    End Sub

    ''' <summary>
    ''' Keeps the first two File menu items and removes every later one by repeatedly deleting index
    ''' 2, then adds one item per .ini line in file order.
    ''' </summary>
    Public Sub UpdateList()
        Dim NomeCartella As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        NomeCartella = NomeCartella.Substring(0, NomeCartella.LastIndexOf("\"))
        Dim numfiles As Byte = MDIForm.FileToolStripMenuItem.DropDownItems.Count - 2
        Dim i As Byte
        Dim Lista() As String
        Dim fin As String
        For i = 1 To numfiles
            MDIForm.FileToolStripMenuItem.DropDownItems.RemoveAt(2)
        Next

        If (My.Computer.FileSystem.FileExists(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini")) Then
            Lista = System.IO.File.ReadAllLines(NomeCartella + "\" + My.Application.Info.AssemblyName & ".ini")
            For Each fin In Lista
                MDIForm.FileToolStripMenuItem.DropDownItems.Add(fin)
            Next
        End If

    End Sub

    Public Function OpenMHX(ByVal FilePath As String) As Boolean
        Dim primo As Boolean = True
        Dim errore As Boolean = False
        Dim Ind As Long, Ind2 As Long, ValDato, Riga2 As Long
        Dim Q1 As Byte, BlockNum As Byte
        Dim SubBlockNum As Byte
        MDIForm.Label5.Text = "Loading file, please wait"
        MDIForm.Label5.Visible = True
        Cod_VerBoard = ""
        Dim Riga() As String = System.IO.File.ReadAllLines(FilePath)

        ' Every byte is reset to 255, over indexes 0 to 65536 in each of nine blocks, and SubBlock
        ' masks and TopBlock extents are cleared, so nothing from a previously loaded file
        ' survives.
        For BlockNum = 0 To 8
            For n As Integer = 0 To 65536
                FlashMem(BlockNum, n) = 255
            Next
            SubBlock(BlockNum) = 0
        Next
        For BlockNum = 0 To 8
            For n As Integer = 0 To 4
                TopBlock(BlockNum, n) = 0
            Next
        Next

        MDIForm.ProgressBar1.Maximum = Riga.Length
        For Each Line In Riga

            ' An empty line does not stop loading; from then on errore lifts the address limit
            ' applied to S2 records.
            If Line = "" Then
                errore = True
            ElseIf Left(Line, 1) = "S" Then
                If Mid(Line, 2, 1) = "0" Then
                    ' Characters 12 to 21 of an S0 record hold five hex bytes, which become five
                    ' characters of Cod_VerBoard.
                    Line = Line.Substring(12, 10)
                    For n As Integer = 0 To 9 Step 2
                        Cod_VerBoard = Cod_VerBoard + Chr(Val("&H" & Line.Substring(n, 2)))
                    Next
                    Continue For
                ElseIf Mid(Line, 2, 1) = "2" Then
                    If primo Then
                        ' Car is the complement of the stored checksum and Car2 the byte sum of
                        ' count, address and data, so they match when the standard S-record
                        ' checksum is right; while they match primo stays True and the next S2
                        ' record is tested too.
                        Dim CS As String = Hex((Not "&H" & Right(Line, 2)) And 255)
                        Dim Car As Integer = Val("&H" & CS)
                        Dim Car2 As Byte = checkByte(Mid(Line, 3, Len(Line) - 4))
                        If Car <> Car2 Then
                            Dim Code As String
                            Code = GetCode()
                            ' An empty code means no port answered; for "NoCOM" GetCode has
                            ' already shown its own message.
                            If Code = "" Then
                                MsgBox("Communication error", MsgBoxStyle.Critical)
                                MDIForm.ProgressBar1.Value = 0
                                MDIForm.Label5.Visible = False
                                Return False
                            ElseIf Code = "NoCOM" Then
                                MDIForm.ProgressBar1.Value = 0
                                MDIForm.Label5.Visible = False
                                Return False
                            End If
                            ' Takes six characters of the file name after its first two, so
                            ' "xx0256AC.mhx" gives "0256AC". This must equal the board code
                            ' exactly, and its first four digits must be 0256 or 0267 before
                            ' checking stops.
                            Dim TempString As String = FilePath.Substring(FilePath.LastIndexOf(IO.Path.DirectorySeparatorChar) + 3, 6)
                            TempString = TempString.ToUpper
                            If Code = TempString Then
                                If Val(Code.Substring(0, 4)) = 256 OrElse Val(Code.Substring(0, 4)) = 267 Then
                                    primo = False
                                Else
                                    GoTo errorefile
                                End If
                            Else
                                GoTo errorefile
                            End If

                        End If
                    End If

                    ' Ind is the full three-byte address from characters 5 to 10 and Ind2 only its
                    ' low four hex digits, which index the block row; "S214123456…" gives Ind
                    ' &H123456 and Ind2 &H3456.
                    Ind = "&H" & Line.Substring(4, 6)
                    ' Equivalent to errore Or Ind < 16760832.
                    If (Not errore And Ind < 16760832) Or errore Then
                        Ind2 = "&H" & Line.Substring(6, 4)
                        BlockNum = FindBlock(Ind)

                        If BlockNum <> 255 Then
                            SubBlockNum = SetSubBlock(Ind)
                            ' The count byte includes three address bytes and the checksum, so a
                            ' count of &H14 (20) leaves 16 data bytes, and TopBlock receives Ind +
                            ' 16, one past the last byte.
                            Riga2 = CLng("&H" & Line.Substring(2, 2)) - 4 'conto caratteri
                            AggiornaTopBlock(Ind + Riga2, BlockNum, SubBlockNum)
                            For ValDato = 1 To Riga2
                                ' Data starts at 1-based position 11, after "S2", two count digits
                                ' and six address digits; ValDato*2+9 gives 11, 13 and so on.
                                Q1 = CLng("&H" & Mid(Line, ValDato * 2 + 9, 2))
                                FlashMem(BlockNum, Ind2 + ValDato - 1) = Q1
                            Next
                        End If
                    End If
                Else
                    ' Other record types are ignored; like S0 they skip the progress-bar step, so
                    ' the bar need not reach its maximum.
                    Continue For
                End If
            Else
                ' Any non-empty line not starting with S rejects the file, though FlashMem keeps
                ' the bytes already written.
                GoTo errorefile
            End If
            MDIForm.ProgressBar1.Value += 1

        Next
        MDIForm.ProgressBar1.Value = 0

        ' Runs only after every record, so TopBlock holds its final maxima.
        TrovaDimensioneProgramma()
        MDIForm.Label5.Text = "File loaded"
        FileName = FilePath.Substring(FilePath.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
        Return True
errorefile:
        MsgBox("Not a valid file", MsgBoxStyle.Exclamation, "Error")
        MDIForm.ProgressBar1.Value = 0
        MDIForm.Label5.Visible = False
        Return False
    End Function

    Private Function GetCode() As String
        Dim X As String = ""
        Dim Scan As ObjectModel.ReadOnlyCollection(Of String)
        Scan = My.Computer.Ports.SerialPortNames
        Dim porte As ArrayList
        porte = New System.Collections.ArrayList()

        ' The port stored in Pcom, if set, is tried first, then every other port once.
        If Scan.Count > 0 Then
            If Pcom <> "" Then
                porte.Add(Pcom)
            End If
            For Each x1 As String In Scan
                If x1 <> Pcom Then
                    porte.Add(x1)
                End If
            Next
        Else
            MessageBox.Show("No COM port enabled!", "Error COM", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return "NoCOM"
        End If

        For Each com As Object In porte
            ' Any error on a port is swallowed and the next port is tried; the first port whose
            ' reply is an array decides the code.
            Try
                If MDIForm.SerialPort1.IsOpen Then
                    MDIForm.SerialPort1.Close()
                End If
                MDIForm.SerialPort1.PortName = com
                MDIForm.SerialPort1.Open()
                Dim ret As Object
                Dim ris As String
                Dim cc As String
                ret = ReadS("A", 4, 16, MDIForm.SerialPort1)
                If TypeOf (ret) Is Array Then
                    ' Bytes 2 and 3 form a little-endian number printed as four decimal digits,
                    ' e.g. 11 and 1 give "0267". The high nibble of byte 3 is the HW revision.
                    ris = Format(ret(2) + (ret(3) And 15) * &H100, "0000")
                    cc = ""
                    ' For board 0267 the letter mapping is shifted (0 gives AB, 3 gives AA); for
                    ' other boards a value n gives "A" plus Chr(65+n), so 2 gives "AC".
                    If ris = "0267" Then
                        Select Case ret(0)
                            Case 3
                                cc = "AA"
                            Case 0
                                cc = "AB"
                            Case 1
                                cc = "AC"
                            Case 2
                                cc = "AD"
                            Case Else
                                cc = "A" & Chr(&H41 + Val(ret(0)))
                        End Select
                    Else
                        cc = "A" & Chr(&H41 + Val(ret(0)))
                    End If
                    X = ris & cc
                    Exit For
                End If
            Catch
            End Try
        Next
        ' The port is closed whether or not a board answered; X stays empty when none did.
        Try
            If MDIForm.SerialPort1.IsOpen Then
                MDIForm.SerialPort1.Close()
            End If
        Catch
        End Try
        Return (X)
    End Function

    ''' <summary>
    ''' Adds the string's hex byte pairs modulo 256; "14FF" gives 20 + 255 = 275, so 19.
    ''' </summary>
    Public Function checkByte(ByVal str As String) As Byte
        Dim ind As Integer, codhex As Byte
        codhex = 0
        For ind = 1 To Len(str) Step 2
            codhex = (codhex + Val("&H" & Mid(str, ind, 2))) Mod 256
        Next
        checkByte = codhex
    End Function

    ''' <summary>
    ''' Returns the block of the first TabAddrBlock range, searched block by block and sub-block by
    ''' sub-block, that contains addr inclusively, or 255 when none does.
    ''' </summary>
    Public Function FindBlock(ByVal addr As Long) As Byte
        Dim i As Byte, Ind As Byte
        FindBlock = 255
        For i = 0 To 8
            For Ind = 0 To 4
                If addr >= TabAddrBlock(i, Ind).ini And addr <= TabAddrBlock(i, Ind).ends Then
                    FindBlock = i
                    Exit Function
                End If
            Next
        Next
    End Function

    ''' <summary>
    ''' Uses the same search order as FindBlock, so both agree on the range; it sets that
    ''' sub-block's bit (sub-block 3 sets 8) and returns 255 untouched when no range matches.
    ''' </summary>
    Public Function SetSubBlock(ByVal addr As Long) As Byte
        'Setta la casella del subblock a 1
        Dim i As Byte, Ind As Byte
        SetSubBlock = 255
        For i = 0 To 8
            For Ind = 0 To 4
                If addr >= TabAddrBlock(i, Ind).ini And addr <= TabAddrBlock(i, Ind).ends Then
                    SubBlock(i) = SubBlock(i) Or (2 ^ (Ind))
                    Return Ind
                End If
            Next
        Next
    End Function

    ''' <summary>
    ''' Keeps the highest end address written into each sub-block.
    ''' </summary>
    Public Sub AggiornaTopBlock(ByVal addr As Long, ByVal block As Byte, ByVal subblk As Byte)
        If TopBlock(block, subblk) < addr Then
            TopBlock(block, subblk) = addr
        End If
    End Sub

    Public Sub TrovaDimensioneProgramma()
        Dim j As Integer, n As Integer, snum As Integer, bs As Long
        Dim T As Long
        Dim ii As Integer
        T = 0
        For j = 0 To 8
            For n = 0 To 4
                If (SubBlock(j) And (2 ^ n)) Then
                    ' bs is measured from the start of the range, not from the lowest byte
                    ' written, so unwritten space before the data is counted too.
                    bs = TopBlock(j, n) - TabAddrBlock(j, n).ini
                    ' Counts 128-byte write blocks, rounding up as SendBlock does (TopBlock is one
                    ' past the last byte, so bs is the byte count). 256 bytes give 2 blocks, 257 give 3.
                    snum = bs \ 128
                    ii = bs Mod 128
                    If ii Then snum = snum + 1
                    T = T + snum
                End If
            Next
        Next
        ' BlocchiTotali is the number of 128-byte blocks over every sub-block whose bit is set.
        BlocchiTotali = T
    End Sub

End Module
