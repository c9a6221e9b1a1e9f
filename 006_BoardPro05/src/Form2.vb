' Reads a device's memory over a serial link, saves it to a .prm file, loads such a file back and
' writes it to the device. Two paths fill the shared arrays. ButtonRead fills Anagrafica, NomeMNE
' and EepromDati from the device and enables mnuSave. mnuOpen fills Anagrafica from the device and
' EepromDati from a file, then enables ButtonWrite. mnuSave and ButtonWrite only consume those
' arrays, so one of the two paths must run first. The serial port name, the language and the UI
' strings in Mess are set from the COM and language menus and saved through SaveINI.
Imports System.Text

Public Class Form2

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'Prevent the form from being moved (SC_MOVE and dragging by the caption).
        If m.Msg = &H112 Then
            ' &H112 is WM_SYSCOMMAND. Only a WParam exactly equal to SC_MOVE is dropped, so other
            ' system commands such as minimize and close still reach the base handler.
            If (m.WParam.ToInt32 = &HF010) Then
                Return
            End If
        End If
        ' &HA1 is WM_NCLBUTTONDOWN and 2 is HTCAPTION. Dropping only caption clicks stops a drag
        ' from starting, while clicks on the border buttons pass through.
        If m.Msg = &HA1 Then
            If (m.WParam.ToInt32() = 2) Then
                Return
            End If
        End If
        MyBase.WndProc(m)
    End Sub


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ApriParametro, Porta As String
        Dim SigPort As Object
        Me.Text = My.Application.Info.Title

        CreateMnuLanguage(mnuLanguage, AddressOf smnuLanguage_Click)
        CreateMnuCOM(mnuCOM, AddressOf smnuCOM_Click)

        LoadINI(mnuLanguage, mnuCOM, AddressOf smnuLanguage_Click, AddressOf smnuCOM_Click)

        Try
            ApriParametro = Microsoft.VisualBasic.Command
            ' The command line is read as a two-character mode, a level letter, then a port
            ' number; "/FA3" gives Livello 1, Demo False and COM3. A line shorter than three
            ' characters makes Substring throw, and the Catch falls back to demo mode.
            Dim Lettera As String = ApriParametro.Substring(2, 1)
            Select Case Lettera
                Case "0"
                    Livello = 0
                    Demo = True
                Case "A"
                    Livello = 1
                Case "B"
                    Livello = 2
                Case "C"
                    Livello = 3
                Case "D"
                    Livello = 4
                Case "E"
                    Livello = 5
                Case "F"
                    Livello = 6
                Case "G"
                    Livello = 7
                Case "H"
                    Livello = 8
                Case "I"
                    Livello = 9
                Case "L"
                    Livello = 10
            End Select
            ' These prefix checks run after the level switch, so "/F0" ends with Demo False, while
            ' "/T" forces demo whatever the letter.
            If ApriParametro.Substring(0, 2) = "/F" Then
                Demo = False
            End If

            If ApriParametro.Substring(0, 2) = "/T" Then
                Demo = True
            End If
            Porta = ApriParametro.Substring(3)
            For Each SigPort In Me.mnuCOM.DropDownItems
                Dim SigPortS As String = SigPort.Text
                ' Dropping six characters removes " (USB)" with its space, so "COM4 (USB)"
                ' compares as "COM4". The matched item goes through smnuCOM_Click just as a user
                ' click would, which also saves the INI.
                If SigPortS.Contains("(USB)") = True Then SigPortS = SigPortS.Substring(0, SigPortS.Length - 6)
                If SigPortS = "COM" & Porta Then
                    smnuCOM_Click(SigPort, Nothing)
                    Exit For
                End If
            Next

        Catch
            Demo = True
        End Try

        ' Demo mode blocks both ways of loading data, so Save and Write can never get data to work
        ' on.
        If Demo = True Then
            Me.mnuOpen.Enabled = False
            Me.ButtonRead.Enabled = False
            Me.Text = Me.Text & " - DEMO"
        End If
    End Sub

    ''' <summary>
    ''' The COM submenu is rebuilt on every click, so ports plugged in after start-up appear.
    ''' </summary>
    Private Sub nmuCOM_Click(sender As Object, e As EventArgs) Handles mnuCOM.Click
        CreateMnuCOM(mnuCOM, AddressOf smnuCOM_Click)
    End Sub

    Public Sub smnuCOM_Click(sender As Object, e As EventArgs)
        Dim SelezPort As String
        Dim SigPort As Object
        For Each SigPort In Me.mnuCOM.DropDownItems
            SigPort.checked = False
        Next

        SelezPort = ""
        Try
            ' The late-bound calls succeed only for a menu item. If sender is a plain port name
            ' instead, they throw, and the Catch treats sender itself as the port name and checks
            ' the matching item.
            sender.checked = True
            SelezPort = sender.text
            ' Cutting at the first space turns "COM4 (USB)" into "COM4".
            If SelezPort.Contains("USB") = True Then SelezPort = SelezPort.Remove(SelezPort.IndexOf(" "))
            Pcom = SelezPort

        Catch
            Pcom = sender
            For Each SigPort In Me.mnuCOM.DropDownItems
                SelezPort = SigPort.text
                If SelezPort.Contains("USB") = True Then SelezPort = SelezPort.Remove(SelezPort.IndexOf(" "))
                If Pcom = SelezPort Then
                    SigPort.Checked = True
                    Exit For
                End If
            Next
        End Try

        ' SerialPort does not allow PortName to change while the port is open, so the port is
        ' closed first.
        If SP.IsOpen Then SP.Close()

        SP.PortName = Pcom

        SaveINI()
    End Sub


    ''' <summary>
    ''' Like smnuCOM_Click, this works with a menu item as sender. If sender has no Text, the Catch
    ''' keeps the current Language and only re-checks the menu and reloads the strings.
    ''' </summary>
    Public Sub smnuLanguage_Click(sender As Object, e As EventArgs)
        Dim StrApp As String = ""

        Try
            StrApp = sender.text
            Language = StrApp
        Catch
            StrApp = Language

        End Try

        For Each f As Object In Me.mnuLanguage.DropDownItems
            If f.text = StrApp Then
                f.checked = True
            Else
                f.checked = False
            End If

        Next

        SaveINI()

        Using reader As New Microsoft.VisualBasic.FileIO.TextFieldParser(My.Application.Info.DirectoryPath & "\" & StrApp & ".lng", System.Text.Encoding.Default)
            Array.Clear(Mess, 0, Mess.Length) 'evito attriti
            Dim rw As Byte
            For rw = 1 To 18
                Mess(rw) = reader.ReadLine
            Next
            reader.Close()
        End Using


        mnuOpen.Text = Mess(1)
        mnuSave.Text = Mess(2)
        mnuLanguage.Text = Mess(3)
        mnuCOM.Text = Mess(4)
        mnuInfo.Text = Mess(5)
        Label1.Text = Mess(6)
        Label2.Text = Mess(7)
        ButtonWrite.Text = Mess(8)
        ButtonRead.Text = Mess(9)
    End Sub

    Private Sub mnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfo.Click
        FrmInfo.Show()
    End Sub

    ''' <summary>
    ''' Loads a .prm file into EepromDati, after checking its length, its checksum and its device
    ''' code against the header just read from the device.
    ''' </summary>
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        If ComOK() = False Then Exit Sub

        Dim Tipo, CntIn, Pos As Integer
        Dim Blocchi, LenNF As Long
        Dim Mne, Rsvp As Byte
        Dim CarAsc As Byte
        Dim StrApp, NameFile As String
        Dim CSC, CSF, CSFH As Long
        Dim NF As Integer
        Try
            'leggo solo anagrafica
            Anagrafica = Seriale.Read(32)
            'riconosce codice apparercchio---------------------------------
            Tipo = (Anagrafica(4) And &HF) * 256 + Anagrafica(5)
            ' Tipo is the low nibble of byte 4 times 256 plus byte 5, and Mne is the high nibble.
            ' Bytes 4 and 5 of &H21 and &H0B give Tipo 267 and Mne 2, so the label reads "0267C"
            ' followed by the Rsvp letter.
            Mne = Anagrafica(4) >> 4
            Rsvp = Anagrafica(6)
            'Verifica la tipologia di motherboard
            Me.Label3.Text = Format(Tipo, "0000") & Chr(Mne + 65) & Chr(65 + Rsvp)
            'gestione Exception
            Exception267()
            ' Bytes 0 to 3 form a big-endian data length; 0, 0, 1, 0 gives 256.
            Blocchi = Anagrafica(3) + Anagrafica(2) * &H100 + Anagrafica(1) * &H10000 + Anagrafica(0) * &H1000000

            OpenFileDialog1.Filter = "prm files (*.prm)|*.prm"
            OpenFileDialog1.FileName = ""

            If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

            NameFile = OpenFileDialog1.FileName
            ' Every stored byte is followed by one filler byte, hence 2 bytes per data byte and
            ' per each of the 76 header fields, plus a 3-byte trailer. A length of 256 needs 512 +
            ' 152 + 3 = 667 bytes.
            LenNF = Blocchi * 2 + 76 * 2 + 3
            If LenNF <> My.Computer.FileSystem.GetFileInfo(NameFile).Length Then
                MsgBox(Mess(11), MsgBoxStyle.Critical, Mess(18))
                Exit Sub
            End If
            NF = FreeFile()
            FileOpen(NF, NameFile, OpenMode.Binary)

            LenNF = FileLen(NameFile)
            ' The sum covers every byte before the trailer, fillers included, the same bytes
            ' mnuSave adds up.
            For CntIn = 1 To LenNF - 3
                FileGet(NF, CarAsc)
                CSC = CSC + CarAsc

            Next
            CSC = CSC And &HFFFF
            FileGet(NF, CarAsc)
            CSF = CarAsc
            FileGet(NF, CarAsc)
            FileGet(NF, CarAsc)
            CSFH = CarAsc

            ' The trailer holds the low byte, a filler byte, then the high byte of the 16-bit sum.
            If CSC <> CSF + CSFH * &H100 Then
                MsgBox(Mess(12), MsgBoxStyle.Critical, Mess(18))
                FileClose(NF)
                Exit Sub
            End If

            ' Position 69 (1-based) is offset 68, which is header field 34, the first of the four
            ' Tipo digits written by mnuSave. The second FileGet in each pass skips the filler.
            Seek(NF, 69)
            StrApp = ""
            For CntIn = 0 To 3
                FileGet(NF, CarAsc)
                StrApp = StrApp & Chr(CarAsc)
                FileGet(NF, CarAsc)
            Next
            ' Device codes 581 and 331 are accepted in place of each other; any other mismatch
            ' rejects the file.
            If Val(StrApp) <> Tipo AndAlso Not (Val(StrApp) = 581 And Tipo = 331 Or Val(StrApp) = 331 And Tipo = 581) _
                Then GoTo ErrMNE
            FileGet(NF, CarAsc)
            ' This byte is header field 38, the Mne letter. The next check, after one filler byte,
            ' reads field 39, the Rsvp letter.
            If Mne + 65 <> CarAsc Then GoTo ErrMNE
            StrApp = StrApp & Chr(CarAsc)
            FileGet(NF, CarAsc)
            FileGet(NF, CarAsc)
            If Rsvp + 65 <> CarAsc Then GoTo ErrMNE
            If StrApp.Substring(0, 4) = "0267" Then
                Select Case Chr(CarAsc)
                    Case "A"
                        StrApp = StrApp & "B"
                    Case "B"
                        StrApp = StrApp & "C"
                    Case "C"
                        StrApp = StrApp & "D"
                    Case "D"
                        StrApp = StrApp & "A"
                End Select
            Else
                StrApp = StrApp & Chr(CarAsc)
            End If
            FileGet(NF, CarAsc)
            ' Offset 152 is 76 × 2, the first data byte after the header.
            Seek(NF, 153)
            ReDim EepromDati(CType(Blocchi - 1, Integer))
            CntIn = 0
            ' Positions 153, 155 and so on up to LOF − 4 give exactly Blocchi reads, one per
            ' EepromDati slot, each followed by its filler.
            For Pos = 153 To LOF(NF) - 3 Step 2
                FileGet(NF, EepromDati(CntIn))
                FileGet(NF, CarAsc)
                CntIn += 1
            Next
            Me.Label4.Text = NameFile.Substring(NameFile.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
            ButtonWrite.Enabled = True
        Catch
            ' If the header read or the file parsing fails, the device is probed with other reads
            ' to show its code. The program then ends with message 13, or shows message 14 if the
            ' probe also fails.
            Try
                Dim Test() As Byte

                Test = Seriale.Read(4, 1, 0)

                Test = Seriale.Read(0, 16, 16)
                Me.Label3.Text = GetStart(Test)

                'gestione Exception
                Exception267()
                MsgBox(Mess(13), MsgBoxStyle.Critical, Mess(18))
                End
            Catch 'All
                MsgBox(Mess(14), MsgBoxStyle.Critical, Mess(18))
            End Try
        End Try
        ' The port is closed once loading is complete, and the next operation reopens it through
        ' ComOK.
        SP.Close()
        FileClose(NF)
        Exit Sub
' Reached when the file's device code or letters differ from the device's header.
ErrMNE:
        MsgBox(Mess(11), MsgBoxStyle.Critical, Mess(18))
        FileClose(NF)
    End Sub

    ''' <summary>
    ''' Copies the whole device memory into EepromDati in 64-byte blocks, then reads any partial
    ''' final block.
    ''' </summary>
    Private Sub ButtonRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRead.Click
        Dim Tipo, Blocchi, NumLastBlock, SigBlock As Integer
        Dim Mne, Rsvp As Byte
        Dim Start As Long
        Dim LastBlock(), Test() As Byte
        Me.MenuStrip1.Enabled = False
        Me.Panel1.Enabled = False
        ButtonWrite.Enabled = False
        If ComOK() = False Then GoTo Fine

        Label3.Text = ""
        Label4.Text = ""

        Try
            'leggo solo anagrafica
            Anagrafica = Seriale.Read(32)
            'riconosce codice apparercchio---------------------------------
            Tipo = (Anagrafica(4) And &HF) * 256 + Anagrafica(5)
            Mne = Anagrafica(4) >> 4
            Rsvp = Anagrafica(6)
            'Verifica la tipologia di motherboard
            Me.Label3.Text = Format(Tipo, "0000") & Chr(Mne + 65) & Chr(65 + Rsvp)
            'gestione Exception
            Exception267()

            NomeMNE = Seriale.Read(16)

            ' Start is the same big-endian length as in mnuOpen, and EepromDati gets exactly Start
            ' bytes.
            Start = Anagrafica(3) + Anagrafica(2) * &H100 + Anagrafica(1) * &H10000 + Anagrafica(0) * &H1000000
            ReDim EepromDati(CType(Start - 1, Integer))
            ' Integer division counts only full blocks; with Start 200 the loop reads blocks 0 to
            ' 2, which is 192 bytes.
            NumLastBlock = EepromDati.Length \ 64
            For SigBlock = 1 To NumLastBlock
                ReDim LastBlock(63)
                Try
                    LastBlock = Seriale.ReadBlock(SigBlock - 1)
                Catch
                    MsgBox(Mess(14), MsgBoxStyle.Critical, Mess(18))
                    GoTo Fine
                End Try
                Array.ConstrainedCopy(LastBlock, 0, EepromDati, (SigBlock - 1) * 64, 64)
                ' The progress bar value is rounded to an integer and reaches 100 on the last
                ' block.
                PB.Value = 100 / NumLastBlock * SigBlock
            Next

            'la Partebinaria non è mmm*64
            Blocchi = Start Mod 64
            ' With Start 200, Blocchi is 8. After the loop SigBlock is 4, so block index 3 is read
            ' and its first 8 bytes go to offset 192.
            If Blocchi > 0 Then
                ReDim LastBlock(63)
                Try
                    LastBlock = Seriale.ReadBlock(SigBlock - 1)
                Catch
                    MsgBox(Mess(14), MsgBoxStyle.Critical, Mess(18))
                    GoTo Fine
                End Try
                Array.ConstrainedCopy(LastBlock, 0, EepromDati, (SigBlock - 1) * 64, Blocchi)
            End If

            MsgBox(Mess(15), MsgBoxStyle.Information, Mess(9))
            ' Save becomes possible only after a complete read.
            mnuSave.Enabled = True
        Catch
            Try
                Test = Seriale.Read(4, 1, 0)
                Test = Seriale.Read(0, 16, 16)
                Me.Label3.Text = GetStart(Test)

                'gestione Exception
                Exception267()
                MsgBox(Mess(13), MsgBoxStyle.Critical, Mess(18))
                End
            Catch 'All
                MsgBox(Mess(14), MsgBoxStyle.Critical, Mess(18))
            End Try
        End Try
' Every path, including read errors, comes here to reset the progress bar, re-enable the UI and
' close the port.
Fine:
        PB.Value = 0
        Me.MenuStrip1.Enabled = True
        Me.Panel1.Enabled = True
        SP.Close()
    End Sub

    ''' <summary>
    ''' Sends EepromDati back to the device in chunks whose size is header byte 22, as loaded by
    ''' mnuOpen.
    ''' </summary>
    Private Sub ButtonWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWrite.Click
        Dim i, sequenze As Integer
        Dim LastBlock As Byte()
        Dim Lung As Byte


        Me.MenuStrip1.Enabled = False
        Me.Panel1.Enabled = False

        If ComOK() = False Then GoTo Fine
        Lung = Anagrafica(22)

        ' Division by Lung rounded up. The last block holds what is left, which may be less than Lung.
        sequenze = (EepromDati.Length + Lung - 1) \ Lung
        For i = 1 To sequenze
            ' With 200 bytes and Lung 64, chunks 1 to 3 hold 64 bytes and chunk 4 holds 200 − 192
            ' = 8.
            ReDim LastBlock(Math.Min(Lung, EepromDati.Length - (i - 1) * Lung) - 1)
            Array.ConstrainedCopy(EepromDati, (i - 1) * Lung, LastBlock, 0, LastBlock.Length)
            ' The first chunk the device refuses stops the loop, so later chunks are not sent.
            If Seriale.WriteBlock(i - 1, LastBlock) = False Then
                MsgBox(Mess(14), MsgBoxStyle.Critical, Mess(18))
                GoTo Fine
            End If
            PB.Value = 100 / sequenze * i
        Next

        MsgBox(Mess(16), MsgBoxStyle.Information, Mess(8))
Fine:
        PB.Value = 0
        Me.MenuStrip1.Enabled = True
        Me.Panel1.Enabled = True
        SP.Close()

    End Sub

    ''' <summary>
    ''' Builds a 76-byte header from the device header and writes it, together with EepromDati, in
    ''' the layout mnuOpen checks.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        Dim Tipo As Integer
        Dim i, LenNF, OldFields As Long
        Dim ACarAsc, BCarAsc As Byte
        Dim Mne, Rsvp As Byte
        Dim Fields(75), RndByte As Byte
        Dim StrApp, NameFile As String

        Tipo = (Anagrafica(4) And &HF) * 256 + Anagrafica(5)
        Mne = Anagrafica(4) >> 4
        Rsvp = Anagrafica(6)

        'scivo nomi file come talloni
        Array.ConstrainedCopy(NomeMNE, 0, Fields, 0, NomeMNE.Length) '0-31
        ' Fields 32 to 39 hold "DT", the four Tipo digits, and the Mne and Rsvp letters; mnuOpen
        ' reads fields 34 to 39 back.
        Fields(32) = AscW("D")
        Fields(33) = AscW("T")
        StrApp = Format(Tipo, "0000")
        For i = 0 To 3
            Fields(34 + i) = Asc(StrApp.Substring(i, 1))
        Next
        Fields(38) = Mne + 65
        Fields(39) = Rsvp + 65
        Array.ConstrainedCopy(Anagrafica, 23, Fields, 40, 3)
        For i = 43 To 47
            Fields(i) = Asc(" ")
        Next

        Fields(48) = Asc(" ")
        Fields(49) = Anagrafica(7)

        ' The data length plus 76 is stored little-endian in fields 50 to 53; 2048 + 76 = 2124 =
        ' &H084C gives &H4C, &H08, 0, 0.
        LenNF = (Anagrafica(3) + Anagrafica(2) * &H100 + Anagrafica(1) * &H10000 + Anagrafica(0) * &H1000000) + 76
        Fields(50) = LenNF And &HFF&
        Fields(51) = (LenNF And &HFF00) \ &H100
        Fields(52) = (LenNF And &HFF0000) \ &H10000
        Fields(53) = (LenNF And &HFF000000) \ &H1000000
        Fields(54) = &HFFS
        ' A header too short for bytes 26 to 28 throws here, and the fields fall back to 0, 0 and
        ' byte 11.
        Try
            Fields(55) = Anagrafica(26)
            Fields(56) = Anagrafica(27)
            Fields(57) = Anagrafica(28)
        Catch
            Fields(55) = 0
            Fields(56) = 0
            Fields(57) = Anagrafica(11)
        End Try
        Fields(58) = Anagrafica(8)
        Array.ConstrainedCopy(Anagrafica, 9, Fields, 59, 3)
        Array.ConstrainedCopy(Anagrafica, 12, Fields, 62, 3)
        Array.ConstrainedCopy(Anagrafica, 15, Fields, 65, 3)
        Array.ConstrainedCopy(Anagrafica, 18, Fields, 68, 4)

        For i = 72 To 75
            Fields(i) = &HFF
        Next

        SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        SaveFileDialog1.Filter = "prm files (*.prm)|*.prm"
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        NameFile = SaveFileDialog1.FileName
        Dim NF As Integer = FreeFile()
        ' Binary FileOpen does not truncate an existing file, so the old file is deleted to leave
        ' no bytes past the new end.
        IO.File.Delete(NameFile)
        FileOpen(NF, NameFile, OpenMode.Binary)

        ' Each byte is followed by a GetRND filler byte, and both go into the running sum, so the
        ' 16-bit total matches the one mnuOpen recomputes.
        For i = 1 To Fields.Count
            FilePut(NF, Fields(i - 1))
            OldFields += Fields(i - 1)
            RndByte = GetRND()
            FilePut(NF, RndByte)
            OldFields += RndByte
        Next

        For i = 1 To EepromDati.Count
            FilePut(NF, EepromDati(i - 1))
            OldFields += EepromDati(i - 1)
            RndByte = GetRND()
            FilePut(NF, RndByte)
            OldFields += RndByte
        Next

        ' The trailer order is low byte, filler byte, high byte; mnuOpen reads it in that order.
        OldFields = OldFields And &HFFFF&
        ACarAsc = OldFields \ &H100
        BCarAsc = OldFields Mod &H100

        FilePut(NF, BCarAsc)
        FilePut(NF, GetRND())
        FilePut(NF, ACarAsc)

        FileClose(NF)

        MsgBox(Mess(10), MsgBoxStyle.Information, My.Application.Info.Title)

    End Sub

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim szApp As String

        Try
            ' Errors from closing the port are ignored, so shutdown always continues.
            If SP.IsOpen Then SP.Close()
        Catch
        End Try

        ' Moves two folders above the application directory and starts the executable there; the
        ' path is quoted so spaces survive. A failed launch is ignored, and End then terminates
        ' the whole application.
        My.Computer.FileSystem.CurrentDirectory = My.Application.Info.DirectoryPath
        ChDir("..")
        ChDir("..")
        szApp = Chr(34) & My.Computer.FileSystem.CurrentDirectory & "\WINRALTATO.EXE" & Chr(34)
        Try
            Shell(szApp, AppWinStyle.NormalFocus, False)
        Catch 'All
        End Try

        End
    End Sub

End Class
