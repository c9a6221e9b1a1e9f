''' <summary>
''' Loads, saves, reads from and writes to the board a parameter configuration held in shared tables
''' indexed by group number (0 to 65535) and parameter number (0 to 255): DimParGR holds each
''' group's value width in bytes, ListaPresenti flags which parameters exist, ListVal holds their
''' values and currPrmInt holds the header. OpenPRM decodes an encoded .prm file into these tables,
''' then AggiungiNuoviPresenti adds default groups and parameters. SavePRM writes the tables back as
''' the header followed by one record per group, and completeCript wraps a file in the encoded form
''' that OpenPRM checks. ReadPRM and readNew fetch a header block and numbered data blocks with
''' command 32 and save them as an encoded file. WriteBoard sends a plain SavePRM output to the
''' board in numbered packets whose size comes from the board's status reply.
''' </summary>
Module PRM

    Public Sub OpenPRM()
        Dim Num As Integer

        Dim Dummy As Byte
        Dim chkLow, chkHigh As Byte
        Dim SOR As New ArrayList
        Dim idx As Long
        Dim OpenFileDialog As New OpenFileDialog
        Dim ChKSum As Long
        Dim ChKSum1, ChKSum2 As Byte
        Dim fileChk As Long
        Dim ind01, Param As Integer
        Dim indd As Byte
        Dim tempLong As Long
        Dim boardCode As Integer
        Dim grpSize As Byte
        Dim grpIdx As Integer
        Dim parIdx As Integer
        Dim parNum As Byte

        ' When a connection is active, the connect menu handler runs first. The menu is then
        ' locked while the file is read, and every exit path below enables it again.
        If Connect Then
            MDIForm.ConnectToolStripMenuItem_Click(MDIForm.ConnectToolStripMenuItem, Nothing)
        End If

        MDIForm.MenuStrip1.Enabled = False
        OpenFileDialog.Filter = "Configuration Data (*.prm)|*.prm"
        OpenFileDialog.Title = "Open an Configuration Data File"
        If OpenFileDialog.ShowDialog() = DialogResult.Cancel Then
            MDIForm.MenuStrip1.Enabled = True
            Return
        End If
        'Esegue il check

        Num = FreeFile()

        Try
            Dim Filename As String = OpenFileDialog.SafeFileName
            FileOpen(Num, OpenFileDialog.FileName, OpenMode.Binary, OpenAccess.Read)

            ind01 = 0
            ' Reads all but the last three bytes (FileLen - 3 bytes). Bytes at even positions are
            ' data and bytes at odd positions are filler written by completeCript; both kinds are
            ' added into the 16-bit checksum.
            For idx = 0 To FileLen(OpenFileDialog.FileName) - 4
                FileGet(Num, Dummy)
                If idx Mod 2 = 0 Then
                    SOR.Add(Dummy)
                    ind01 += 1
                End If
                ChKSum = (ChKSum + Dummy) And &HFFFF
            Next

            ' The trailer is the low byte, an ignored byte and the high byte, as completeCript
            ' writes them. Example: payload 10 05 20 FF sums to 0x134, which is stored as 34, x,
            ' 01, so fileChk = 1*256 + 0x34 = 0x134.
            FileGet(Num, ChKSum1)
            FileGet(Num, Dummy)
            FileGet(Num, ChKSum2)
            chkHigh = ChKSum2
            chkLow = ChKSum1
            fileChk = chkHigh * 256 + chkLow

            If fileChk <> ChKSum Then
                MsgBox("File not Valid. Checksum Error", vbCritical, "File error")
                FileClose(Num)
                MDIForm.MenuStrip1.Enabled = True
                Return
            End If
            ' The offsets index decoded data bytes. Because this uses And, the file is rejected
            ' only when byte 23 differs from 4 and byte 27 differs from 0 at the same time.
            If SOR(23) <> 4 And SOR(27) <> 0 Then
                MsgBox("File not Valid. File header not managed", vbCritical, "File error")
                FileClose(Num)
                MDIForm.MenuStrip1.Enabled = True
                Return

            End If

            ' The board code is little-endian in bytes 20-21. Not applies to the whole comparison,
            ' so the file is refused unless the code is 581 and byte 18 is 1.
            boardCode = SOR(20) + SOR(21) * 256
            If Not boardCode = 581 Or SOR(18) <> 1 Then
                MsgBox("File not Valid. Board not Compatible", vbCritical, "File error")
                FileClose(Num)
                MDIForm.MenuStrip1.Enabled = True
                Return
            End If
            'reads parInt
            For indd = 0 To 63
                currPrmInt(indd) = SOR(indd)
            Next
            SOR.RemoveRange(0, 64)
            ' ReDim without Preserve empties all three tables, so after loading they hold only
            ' this file's groups plus what AggiungiNuoviPresenti adds.
            ReDim ListVal(&HFFFF, 255)
            ReDim DimParGR(&HFFFF)
            ReDim ListaPresenti(&HFFFF, 255)

            ' Each record has a 2-byte little-endian parameter count, a width byte and a 2-byte
            ' little-endian group index, followed by count entries of a parameter number and width
            ' value bytes. Example: 02 00 02 13 00 05 34 12 06 FF 00 sets group 19, width 2,
            ' parameter 5 = 0x1234 and parameter 6 = 0x00FF.
            While SOR.Count > 0
                'reads a group
                Param = SOR(0) + SOR(1) * 256
                grpSize = SOR(2)
                grpIdx = SOR(3) + SOR(4) * 256
                DimParGR(grpIdx) = grpSize
                SOR.RemoveRange(0, 5)

                For parIdx = 0 To Param - 1
                    parNum = SOR(0)
                    tempLong = 0
                    For indd = 0 To grpSize - 1
                        ' Value bytes are little-endian, so byte k is weighted by 256^k.
                        tempLong = tempLong + SOR(indd + 1) * 2 ^ (indd * 8)
                    Next
                    ListVal(grpIdx, parNum) = tempLong
                    ListaPresenti(grpIdx, parNum) = 1
                    ' Removes the parameter number and its value bytes. If a record is truncated,
                    ' an SOR index runs past the end, and the exception is reported by the Catch
                    ' as an unsupported structure.
                    SOR.RemoveRange(0, 1 + grpSize)
                Next


            End While

            AggiungiNuoviPresenti()

            FileClose(Num)
            'caption form
            MDIForm.Text = ""
            MDIForm.Text = "WinFENNOTO2Cup    <->    Open file: " & Filename

            MDIForm.WriteBoardToolStripMenuItem.Enabled = True
            MDIForm.SaveToolStripMenuItem.Enabled = True
            MDIForm.MenuStrip1.Enabled = True
            ' The Touch menu follows bit 0 of parameter 52 in group 0.
            MDIForm.TouchToolStripMenuItem.Enabled = ListVal(0, 52) And 1

            Connect = False
            offline = True

            FreddoA = True
            FreddoB = True
            RTC = True
            MDIForm.enableMenu(True)

        Catch ex As Exception
            MsgBox("File not Valid. Structure not supported" & vbCrLf & Err.Description, vbCritical, "File error")
            FileClose(Num)
            MDIForm.MenuStrip1.Enabled = True
            Return
        End Try

    End Sub
    ''' <summary>
    ''' With no Tmp, the user picks the file and it is encoded by completeCript at the end. With a
    ''' path, the file is left plain so that WriteBoard can split it.
    ''' </summary>
    Public Sub SavePRM(Optional ByVal Tmp As String = "")
        Dim FileName As String = ""
        If Tmp = "" Then
            Dim SaveFileDialog As New SaveFileDialog
            SaveFileDialog.Filter = "Configuration Data (*.prm)|*.prm"
            SaveFileDialog.AddExtension = True
            SaveFileDialog.DefaultExt = "prm"
            Dim Res As DialogResult = SaveFileDialog.ShowDialog()
            If Res = DialogResult.Cancel Then
                Return
            End If
            MDIForm.Refresh()
            FileName = SaveFileDialog.FileName
        Else

            FileName = Tmp
        End If

        Dim ind, indd As Integer
        Dim param As Integer
        Dim tempBytes(), tempE() As Byte

        ' Writes currPrmInt over any existing file. Every group record is then appended.
        My.Computer.FileSystem.WriteAllBytes(FileName, currPrmInt, False)


        ' The group number is idx + tempIdx*256, so groups are visited low byte first: 0, 256,
        ' 512, and so on, then 1, 257, and so on. OpenPRM keys each record by its stored index, so
        ' this order does not affect reloading. Groups with width 0 are skipped.
        For idx As Integer = 0 To 255
            For tempIdx As Integer = 0 To 255
                param = idx + tempIdx * 256
                ReDim tempE(4)
                If Not DimParGR(param) = 0 Then

                    ' The 5-byte record header is count, width and group index, with count and
                    ' index little-endian. The count is filled in only after the present
                    ' parameters have been counted.
                    ReDim tempBytes(4)
                    tempBytes(2) = DimParGR(param)
                    tempBytes(3) = param Mod 256
                    tempBytes(4) = param \ 256
                    indd = 0
                    For ind = 0 To 255
                        If ListaPresenti(param, ind) = 1 Then
                            indd += 1
                            Dim arrayTemp() As Byte
                            ' Only the first TempLen bytes from BitConverter are kept. On a
                            ' little-endian machine these are the low-order bytes, which matches
                            ' the way OpenPRM rebuilds the value.
                            Dim valBytes() As Byte = BitConverter.GetBytes(ListVal(param, ind))
                            Dim TempLen As Byte = DimParGR(param)
                            ReDim arrayTemp(TempLen)
                            arrayTemp(0) = ind
                            Array.Copy(valBytes, 0, arrayTemp, 1, TempLen)
                            'copy arraytemp to tempE
                            ReDim Preserve tempE(indd * (TempLen + 1) + 4)
                            Array.Copy(arrayTemp, 0, tempE, 5 + (indd - 1) * (TempLen + 1), TempLen + 1)

                        End If

                    Next
                    'lastly add the first 5 bytes

                    tempBytes(0) = indd Mod 256
                    tempBytes(1) = indd \ 256

                    ' A group with a width but no present parameters still gets a 5-byte record
                    ' with count 0, which OpenPRM reads as an empty group.
                    Array.Copy(tempBytes, 0, tempE, 0, 5)
                    My.Computer.FileSystem.WriteAllBytes(FileName, tempE, True)

                End If

            Next

        Next

        If Tmp = "" Then
            completeCript(FileName)
        End If
    End Sub

    ''' <summary>
    ''' Block 0 is requested with payload 1,0,0 only when Connect is set, and its reply is handed to
    ''' readNew as the header. The progress bar is hidden in both cases.
    ''' </summary>
    Public Sub ReadPRM()

        Dim Cmm As Byte = 32
        Dim b2Write(2) As Byte
        Dim esito As ReadWrite.esito

        MDIForm.ToolStripProgressBar1.Visible = True
        If Connect Then

            b2Write(0) = 1
            b2Write(1) = 0
            b2Write(2) = 0
            esito = ReadWrite.SendCommand(0, Cmm, b2Write)
            If esito.ErrorCode = 0 Then
                readNew(esito.ReturnedArray)
            Else
                MessageBox.Show("Board not ready!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        End If

        MDIForm.ToolStripProgressBar1.Value = 0
        MDIForm.ToolStripProgressBar1.Visible = False

    End Sub

    Private Sub readNew(ByVal Intest() As Byte)

        Dim ind As Integer
        Dim cmmCount As Byte

        Dim NumFlat As String
        Dim board As Integer


        Dim Primi() As Byte
        Dim SaveFD As New SaveFileDialog
        SaveFD.Filter = "Configuration Data (*.prm)|*.prm"

        SaveFD.AddExtension = True
        SaveFD.DefaultExt = "prm"
        Dim RES As DialogResult = SaveFD.ShowDialog()

        If RES = DialogResult.Cancel Then

            Return

        End If
        MDIForm.Refresh()

        NumFlat = SaveFD.FileName

        ' Header bytes 30-31 give the number of data blocks, which are requested as 1 to board
        ' with payload 1, low byte, high byte.
        board = Intest(30) + Intest(31) * 256


        cmmCount = 32
        ' Primi starts with one spare byte, and each append grows it by the reply length, so it
        ' stays one byte longer than the data copied at ind; the final ReDim drops that byte.
        ' Example: two 10-byte replies give 21 bytes, trimmed to 20.
        ReDim Primi(0)
        MDIForm.ToolStripProgressBar1.Maximum = board
        For idx As Integer = 1 To board
            Dim cmmInit_L(2) As Byte
            Dim Lettura3 As ReadWrite.esito

            cmmInit_L(0) = 1
            cmmInit_L(1) = idx Mod 256
            cmmInit_L(2) = idx \ 256

            Lettura3 = ReadWrite.SendCommand(0, cmmCount, cmmInit_L)
            ' A failed block jumps to sfig before anything is written, so the chosen file is left
            ' untouched.
            If Not Lettura3.ErrorCode = 0 Then

                GoTo sfig

            End If

            ReDim Preserve Primi(Primi.Length + Lettura3.ReturnedArray.Length - 1)
            Array.Copy(Lettura3.ReturnedArray, 0, Primi, ind, Lettura3.ReturnedArray.Length)
            ind += Lettura3.ReturnedArray.Length
            MDIForm.ToolStripProgressBar1.Value = idx
        Next

        ReDim Preserve Primi(Primi.Length - 2)




        ' Writes the header, appends the blocks, then encodes the file in place.
        My.Computer.FileSystem.WriteAllBytes(NumFlat, Intest, False)
        My.Computer.FileSystem.WriteAllBytes(NumFlat, Primi, True)
        completeCript(NumFlat)
        MsgBox("File successfully saved!", MsgBoxStyle.Information)
        Return
sfig:
        MessageBox.Show("Board not ready!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
    Public Sub WriteBoard()
        Dim cmmInit(2) As Byte
        Dim nBoards As Integer
        Dim LeggiStatus As ReadWrite.esito
        Dim ArrayDaScrivere() As Byte

        Dim tempFileSource As String
        Dim idx, ind As Integer
        Dim ArraySource() As Byte
        ' When not connected, the port is opened on Pcom and CambioProtocollo is called before the
        ' status request.
        If Not Connect Then
            If Not MDIForm.SerialPort1.IsOpen Then
                MDIForm.SerialPort1.PortName = Pcom

                MDIForm.SerialPort1.Open()
            End If
            'leggeremmo prima qui lo status cui togliere
            CambioProtocollo()
        End If

        cmmInit(0) = 2
        cmmInit(1) = 0
        cmmInit(2) = 0

        Dim Cmm As Byte = 32

        MDIForm.MenuStrip1.Enabled = False
        MDIForm.ToolStripProgressBar1.Visible = True

        If Not MDIForm.SerialPort1.IsOpen Then
            MDIForm.SerialPort1.PortName = Pcom

            MDIForm.SerialPort1.Open()
        End If


        ' Payload 2,0,0 requests the status reply, which then goes through the same byte 23/27,
        ' board-code and byte 18 checks as OpenPRM.
        LeggiStatus = ReadWrite.SendCommand(0, Cmm, cmmInit)
        If LeggiStatus.ErrorCode = 0 Then

            If Not LeggiStatus.ReturnedArray(23) = 4 And Not LeggiStatus.ReturnedArray(27) = 0 Then
                MsgBox("Board PRM management not compatible", MsgBoxStyle.Critical, "Error")
                MDIForm.MenuStrip1.Enabled = True
                Return
            End If
        Else
            GoTo mexErr

        End If

        nBoards = LeggiStatus.ReturnedArray(20) + LeggiStatus.ReturnedArray(21) * 256


        ' Nbeta comes from reply byte 22. When Nbeta is 8 or less, the cleared groups get width 0,
        ' so SavePRM leaves them out of what is sent.
        Nbeta = LeggiStatus.ReturnedArray(22)
        If Not nBoards = 581 Or Not LeggiStatus.ReturnedArray(18) = 1 Then
            MsgBox("Board not Compatible", MsgBoxStyle.Critical, "Error")
            MDIForm.MenuStrip1.Enabled = True
            Return
        End If
        ' This clearing runs after the board check, so a rejected board keeps all groups in
        ' memory. Groups 0-19 are kept.
        If Nbeta <= 8 Then
            For arr As Integer = 20 To 65535

                If Not DimParGR(arr) = 0 Then
                    DimParGR(arr) = 0
                    For ind = 0 To 255
                        ListaPresenti(arr, ind) = 0
                    Next
                End If
            Next
        End If

        'scrive file prm temporaneo


        tempFileSource = My.Computer.FileSystem.SpecialDirectories.Temp & "\TmpData.mrp"
        SavePRM(tempFileSource)

        ArraySource = My.Computer.FileSystem.ReadAllBytes(tempFileSource)

        ' DimBuffer, taken from reply bytes 24-25, is the packet size. Each packet starts with 2
        ' and the little-endian block number, which leaves DimBuffer - 3 data bytes.
        DimBuffer = LeggiStatus.ReturnedArray(24) + LeggiStatus.ReturnedArray(25) * 256

        ReDim ArrayDaScrivere(DimBuffer - 1)
        Dim idxBoard As Integer
        idxBoard = 1
        ' Dividing by DimBuffer - 4 gives at least the packet count, so Value never exceeds
        ' Maximum.
        MDIForm.ToolStripProgressBar1.Maximum = ArraySource.Length \ (DimBuffer - 4) + 1
        ' The body adds DimBuffer - 4 and Next adds 1, so idx steps by DimBuffer - 3. Example:
        ' with DimBuffer 64 and a 150-byte file, chunks start at 0, 61 and 122, and the last
        ' packet shrinks to 31 bytes. If the length is an exact multiple of the step, the last
        ' pass at idx = Length sends only the 3-byte header.
        For idx = 0 To ArraySource.Length
            ArrayDaScrivere(0) = 2

            ArrayDaScrivere(1) = idxBoard Mod 256
            ArrayDaScrivere(2) = idxBoard \ 256

            If ArraySource.Length - idx >= DimBuffer - 3 Then
                Array.Copy(ArraySource, idx, ArrayDaScrivere, 3, DimBuffer - 3)
            Else
                ReDim Preserve ArrayDaScrivere(ArraySource.Length - idx + 2)
                Array.Copy(ArraySource, idx, ArrayDaScrivere, 3, ArrayDaScrivere.Length - 3)
            End If
            LeggiStatus = ReadWrite.SendCommand(0, Cmm, ArrayDaScrivere)

            ' The first failed packet ends the transfer, and the remaining blocks are not sent.
            If Not LeggiStatus.ErrorCode = 0 Then
                MessageBox.Show("Board not ready!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit For
            End If

            MDIForm.ToolStripProgressBar1.Value = idxBoard
            idxBoard += 1
            idx += DimBuffer - 4
        Next


        GoTo NextStep
' Reached only through GoTo mexErr, because the success path jumps past it. The port is closed,
' timerBL is stopped and Led(3) is called, and any exception here is ignored.
mexErr:
        MessageBox.Show("Board not ready!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Try

            MDIForm.SerialPort1.Close()

            timerBL.Enabled = False
            Led(3)
        Catch ex As Exception

        End Try
NextStep:
        MDIForm.MenuStrip1.Enabled = True
        MDIForm.ToolStripProgressBar1.Value = 0
        MDIForm.ToolStripProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Declared without a type, so it returns Object. For n source bytes the output holds 2n + 3
    ''' bytes: each data byte followed by a filler byte, then the checksum trailer.
    ''' </summary>
    Public Function completeCript(ByVal FileName As String)

        Dim checkSum As Integer = 0
        Dim rand As New Random
        Dim SourcefileArray() As Byte
        Dim DestinationFileArray() As Byte
        SourcefileArray = My.Computer.FileSystem.ReadAllBytes(FileName)


        ReDim DestinationFileArray(2 * SourcefileArray.Count + 2)
        For idx As Integer = 0 To SourcefileArray.Count - 1
            DestinationFileArray(idx * 2) = SourcefileArray(idx)
            ' The upper bound of Random.Next is exclusive, so filler bytes range from 0 to 254.
            DestinationFileArray(idx * 2 + 1) = rand.Next(0, 255)
            checkSum = (checkSum + DestinationFileArray(idx * 2) + DestinationFileArray(idx * 2 + 1)) And &HFFFF
        Next
        checkSum = checkSum And &HFFFF
        DestinationFileArray(DestinationFileArray.Count - 3) = checkSum Mod 256
        ' OpenPRM reads this middle trailer byte and ignores it.
        DestinationFileArray(DestinationFileArray.Count - 2) = 7
        DestinationFileArray(DestinationFileArray.Count - 1) = checkSum \ 256
        My.Computer.FileSystem.WriteAllBytes(FileName, DestinationFileArray, False)
        Return DestinationFileArray
    End Function
    ''' <summary>
    ''' Ensures that a fixed set of groups and parameters exists after a file load. A default width
    ''' is set only when a group is absent, so widths read from the file are kept. Newly flagged
    ''' parameters keep their ListVal values, which are 0 after OpenPRM's ReDim unless the file
    ''' loaded them.
    ''' </summary>
    Public Sub AggiungiNuoviPresenti()
        Dim idx As Byte
        'Radio 581
        If DimParGR(19) = 0 Then
            DimParGR(19) = 2
            For idx = 0 To &H4F
                ListaPresenti(19, idx) = 1
            Next
        End If
        'aggiunte menu ELETTROVALVOLA
        For idx = &H7 To &HD
            ListaPresenti(1, idx) = 1
        Next
        For idx = &H35 To &H55
            ListaPresenti(0, idx) = 1
        Next
        If DimParGR(20) = 0 Then
            DimParGR(20) = 1
        End If
        For idx = &H0 To &HDF Step 1
            ListaPresenti(20, idx) = 1
        Next
        If DimParGR(22) = 0 Then
            DimParGR(22) = 1
        End If
        For idx = &H0 To &HBF Step 1
            ListaPresenti(22, idx) = 1
        Next
        If DimParGR(21) = 0 Then
            DimParGR(21) = 1
        End If
        For idx = &H0 To &HDE Step 1
            ListaPresenti(21, idx) = 1
        Next
        If DimParGR(23) = 0 Then
            DimParGR(23) = 1
        End If
        For idx = &H0 To &HBF Step 1
            ListaPresenti(23, idx) = 1
        Next
        ' Covers groups 25, 281 and so on up to 25 + 39*256 = 10009, each given width 1 with
        ' parameters 0x00-0x24.
        For idx1 As Integer = 0 To 39
            If DimParGR(25 + idx1 * 256) = 0 Then
                DimParGR(25 + idx1 * 256) = 1
                For idx = &H0 To &H24 Step 1
                    ListaPresenti(25 + idx1 * 256, idx) = 1
                Next
            End If
        Next

        If DimParGR(11) = 0 Then
            DimParGR(11) = 1
        End If
        For idx = &H0 To &H86 Step 1
            ListaPresenti(11, idx) = 1
        Next

        For idx = &H0 To &H58 Step 1
            ListaPresenti(10, idx) = 1
        Next
        For idx = &H0 To &H5B Step 1
            ListaPresenti(10, idx) = 1
        Next
        For idx = &H0 To &H8 Step 1
            ListaPresenti(5, idx) = 1
        Next

        If DimParGR(26) = 0 Then
            DimParGR(26) = 1
        End If

        For idx = &H0 To &H3 Step 1
            ListaPresenti(26, idx) = 1
        Next
        'gestione tempo presenza
        If DimParGR(12) = 0 Then
            DimParGR(12) = 1
        End If

        For idx = &H0 To &H4E Step 1
            ListaPresenti(12, idx) = 1
        Next

        'aggiunta 08/06/2022
        If DimParGR(27) = 0 Then
            DimParGR(27) = 4
            For idx = &H0 To &H29 Step 1
                ListaPresenti(27, idx) = 1
            Next
        End If

        'aggiunta 08/06/2022
        If DimParGR(28) = 0 Then
            DimParGR(28) = 4
            For idx = &H0 To &H59 Step 1
                ListaPresenti(28, idx) = 1
            Next
        End If
        'end aggiunta 08/06/2022
    End Sub

End Module
