''' <summary>
''' Reads the board's EEPROM over FrmSeriale's serial port and writes it to a .prm file. Load closes
''' every open form except MDIForm, FrmSeriale and this one, locks the main menu and starts Timer1.
''' The first tick runs ReadSave and then closes this form. ReadSave requests four address ranges
''' through ReadEEpromData, which fills the shared DatiEeprom array and sets Incompleto when a reply
''' falls short; SaveFile then writes a header and the whole array as one file. GetCkX follows each
''' written byte with a random filler byte and keeps the running 16-bit checksum that ends the file.
''' </summary>
Public Class FrmSave
    Dim Contatore As Byte
    Dim Incompleto As Boolean

    ''' <summary>
    ''' Forms the high bits of each request's first byte: 80 is &amp;H50, so a 16-byte request sends
    ''' &amp;H5F.
    ''' </summary>
    Const DEV_BRILANIX_EEPROM = 80
    Const DEV_BRILANIX_BOARD = 16


    Private Sub FrmSave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frm As Form
        Dim n
        Dim ListaForm(50)
        Static NrForm As Integer
        Dim obj

        NrForm = 0
        ' Forms are copied to ListaForm first and closed in a second loop, because closing one
        ' inside For Each would change OpenForms while it is being enumerated; the array holds up
        ' to 50 forms, from index 1.
        For Each frm In My.Application.OpenForms
            NrForm = NrForm + 1
            ListaForm(NrForm) = frm
        Next frm
        For n = 1 To NrForm
            frm = ListaForm(n)
            obj = frm
            If obj.name <> "MDIForm" And obj.name <> "FrmSeriale" And obj.name <> "FrmSave" Then
                obj.close()
            End If
        Next n
        ' The menu stays disabled until the tick handler has finished reading and saving.
        MDIForm.MenuStrip1.Enabled = False
        Timer1.Enabled = True
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so the tick runs once, since the read loops call Application.DoEvents,
        ' which would otherwise let further ticks re-enter.
        Timer1.Enabled = False
        ReadSave()
        MDIForm.MenuStrip1.Enabled = True
        Me.Close()
    End Sub

    Private Sub ReadSave()
        Dim i, Nr, Nint
        ' Without a connection only the progress loop below runs, and the save still follows
        ' unless Incompleto is still True from an earlier read.
        If Connect = True Then
            Incompleto = False
            Saving = True
            ' FrmSeriale.SerialPort1.ReceivedBytesThreshold = 100: left out, Mono's SerialPort does not implement it (Saving holds DataReceived off meanwhile)
            FrmSeriale.Timer1.Stop()
            FrmSeriale.Timer6.Stop()
            ' Each call reads Nr blocks of 16 bytes and then a 15-byte tail, giving 0 to &H78E,
            ' &H9B0 to &HA7E, &HC00 to &HEFE and &H1370 to &H327E.
            Nr = &H78
            Nint = &HF
            Call ReadEEpromData(0, Nr, Nint)
            Nr = &HC
            Nint = &HF
            Call ReadEEpromData(&H9B0, Nr, Nint)
            Nr = &H2F
            Nint = &HF
            Call ReadEEpromData(&HC00, Nr, Nint)
            Nr = &H1F0
            Nint = &HF
            Call ReadEEpromData(&H1370, Nr, Nint)
            Saving = False
            ' FrmSeriale.SerialPort1.ReceivedBytesThreshold = 1: left out, Mono's SerialPort does not implement it (Saving holds DataReceived off meanwhile)
            FrmSeriale.Timer1.Start()

        Else
            For i = 0 To &H277338
                ' Mono's ProgressBar repaints on each set, even of its own value (minutes here).
                If ProgressBar1.Value <> (i * 100) \ &H277338 Then ProgressBar1.Value = (i * 100) \ &H277338
            Next i
        End If
        ' The message box is modal, so the menu comes back and the form closes only after it is
        ' dismissed.
        If Incompleto Then MsgBox("Error Com or Board Not Ready", MsgBoxStyle.Critical, "Serial Error") : Exit Sub
        Call SaveFile()
    End Sub

    ''' <summary>
    ''' Nint is a count of 16-byte blocks and Nint1, when nonzero, a count of extra bytes read after
    ''' them. Each request is five bytes: command, 0, address low, address high, and the low byte of
    ''' the sum of the command and both address bytes. Addr is passed by value, so the advances made
    ''' here do not reach the caller.
    ''' </summary>
    Private Sub ReadEEpromData(ByVal Addr, ByVal Nint, ByVal Nint1)
        If Incompleto Then Exit Sub
        Dim r, s As Byte
        Dim v1(100) As Byte
        Dim v2(100) As Byte
        Dim v3(100) As String
        ' Leftover bytes are dropped so they cannot count toward the reply size awaited below.
        FrmSeriale.SerialPort1.DiscardInBuffer()
        FrmSeriale.SerialPort1.DiscardOutBuffer()
        Dim stri As String
        Dim ck, Ptr, i As Integer
        Dim Timetmp, stoptime As Single
        Dim Lun, i1 As Integer
        For i = 1 To Nint
            s = Addr And &HFF
            r = Addr \ &H100
            Ptr = (DEV_BRILANIX_EEPROM Or &HF)
            ' For Addr &H1370: s = &H70 and r = &H13, so ck = (&H5F + &H70 + &H13) And &HFF =
            ' &HE2.
            ck = ((Ptr + s + r) And &HFF)
            stri = Chr(Ptr) + Chr(0) + Chr(s) + Chr(r) + Chr(ck)
            Lun = Len(stri)
            For i1 = 0 To Lun - 1 Step 1
                v1(i1) = (Asc(Mid$(stri, i1 + 1, 1)))
            Next i1
            puntatore = 0
            'Send Data
            FrmSeriale.SerialPort1.Write(v1, 0, Len(stri))
            ' Waits up to two seconds, pumping messages, for more than 16 bytes: 16 of data and
            ' one more.
            Timetmp = DateAndTime.Timer + 2
            Do
                Application.DoEvents()
                stoptime = DateAndTime.Timer
            Loop Until FrmSeriale.SerialPort1.BytesToRead > 16 Or stoptime > Timetmp
            If FrmSeriale.SerialPort1.BytesToRead <= 16 Then Incompleto = True : Exit Sub
            ' Every waiting byte is read into v2 from index 0, and ReturnStr holds the count.
            ReturnStr = FrmSeriale.SerialPort1.Read(v2, puntatore, (FrmSeriale.SerialPort1.BytesToRead))
            puntatore = puntatore + (ReturnStr)
            FrmSeriale.SerialPort1.DiscardInBuffer()
            FrmSeriale.SerialPort1.DiscardOutBuffer()

            ' A short or missing reply (fewer than the 16 bytes and the sum) has left before the
            ' read: nothing stale is copied, and ReadSave saves no file.
            For i1 = 0 To (ReturnStr - 2) Step 1
                ' Each byte is kept as the text of its value, so byte &H2A becomes "42"; the last
                ' byte of the reply is not copied.
                v3(i1) = CStr(Asc(Chr(CStr(v2(i1)))))
            Next i1
            ' Only the first 16 values are stored, at Addr to Addr + 15.
            For i1 = 0 To 15
                DatiEeprom(Addr + i1) = v3(i1)
            Next i1
            ' Progress is counted per block: block 6 of 12 gives 50.
            ProgressBar1.Value = (i * 100) \ Nint
            Addr = Addr + &H10
        Next i
        ' The tail uses the same exchange for Nint1 bytes. With Nint1 = 15 the command is 80 Or 14
        ' = &H5E, so the low four bits carry one less than the byte count, as &HF does for 16.
        If Nint1 <> 0 Then
            s = Addr And &HFF
            r = Addr \ &H100
            Ptr = (DEV_BRILANIX_EEPROM Or (Nint1 - 1))
            ck = (Ptr + s + r) And &HFF
            stri = Chr(Ptr) + Chr(0) + Chr(s) + Chr(r) + Chr(ck)
            Lun = Len(stri)
            For i1 = 0 To Lun - 1 Step 1
                v1(i1) = (Asc(Mid$(stri, i1 + 1, 1)))
            Next i1
            puntatore = 0
            'Send Data
            FrmSeriale.SerialPort1.Write(v1, 0, Len(stri))
            Timetmp = DateAndTime.Timer + 2
            Do
                Application.DoEvents()
                stoptime = DateAndTime.Timer
            Loop Until FrmSeriale.SerialPort1.BytesToRead > Nint1 Or stoptime > Timetmp
            If FrmSeriale.SerialPort1.BytesToRead <= Nint1 Then Incompleto = True : Exit Sub
            ReturnStr = FrmSeriale.SerialPort1.Read(v2, puntatore, (FrmSeriale.SerialPort1.BytesToRead))
            puntatore = puntatore + (ReturnStr)
            FrmSeriale.SerialPort1.DiscardInBuffer()
            FrmSeriale.SerialPort1.DiscardOutBuffer()
            For i1 = 0 To (ReturnStr - 2) Step 1
                v3(i1) = CStr(Asc(Chr(CStr(v2(i1)))))
            Next i1
            For i1 = 0 To Nint1 - 1
                DatiEeprom(Addr + i1) = v3(i1)
            Next i1
            Addr = Addr + i1 - 1
        End If
    End Sub


    Private Sub SaveFile()
        SaveFileDialog1.Filter = "Configuration Data (*.prm)|*.prm"
        SaveFileDialog1.Title = "Save an Configuration Data File"
        If SaveFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub

        Dim CkX_ As Long
        Dim CkH, CkL As Byte
        Dim i, Ln
        Dim CkSep As Byte
        Dim FNum As Object
        Dim Ck1 As Byte
        Dim s2
        Dim s1, N As String

        If SaveFileDialog1.FileName <> "" Then
            FNum = FreeFile()
            ' Deleting any existing file first means the binary write starts from an empty file.
            IO.File.Delete(SaveFileDialog1.FileName)
            'Apre il file su stream
            FileOpen(CInt(FNum), SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
            Try
            CkX_ = 0
            CkSep = 7
            s1 = ""
            N = ""
            ' InStr from i finds a separator at or after i, so scanning down from the end stops at
            ' the last separator. N keeps the name with its extension, and s1 keeps the part
            ' before the first dot.
            For i = SaveFileDialog1.FileName.Length To 1 Step -1
                'InStr() 'incomincia la ricerca dalla posizione 1 di input,
                'cominciando la ricerca dalla fine verso l'inizio troviamo prima la Directory, e' su questa che dobbiamo lavorare
                If InStr(i, SaveFileDialog1.FileName, IO.Path.DirectorySeparatorChar) Then
                    ' For /home/u/Cialde.v1.prm, N becomes Cialde.v1.prm and s1 becomes Cialde.
                    s1 = Mid$(SaveFileDialog1.FileName, i + 1, SaveFileDialog1.FileName.Length - i)
                    N = s1
                    s1 = Mid$(s1, 1, (InStr(s1, ".", CompareMethod.Text)) - 1)
                    Exit For
                End If
            Next i

            'se greater trunc
            Ln = Len(s1)
            ' The name field is always 13 bytes: "abc" gains ten &HFF characters, and a
            ' 20-character name keeps its first 13.
            Select Case Ln
                Case Is > 13
                    s1 = Mid$(s1, 1, 13)
                    'se lower pad with &hff
                Case Is < 13
                    For i = Ln To 12 Step 1
                        s1 = s1 + Chr(&HFF)
                    Next i
            End Select

            ' Each value from here on goes through FilePut and then GetCkX, so every header and
            ' data byte in the file is followed by a random byte. The header holds 76 such values
            ' before the EEPROM dump.
            For i = 1 To Len(s1)
                Ck1 = (Asc(Mid$(s1, i, 1)))
                FilePut(CInt(FNum), Ck1)
                GetCkX(CkX_, Ck1, FNum)
            Next i

            'reserved future implementation
            For i = 0 To 18
                Ck1 = &HFF
                FilePut(CInt(FNum), Ck1)
                GetCkX(CkX_, Ck1, FNum)
            Next i

            'Dati NVRAM_.chip03.Scaletta
            Ck1 = &H44
            ' &H44 and &H54 are ASCII D and T.
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)
            'Dati NVRAM_.chip03.Scaletta
            Ck1 = &H54
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)
            'Schedule Link
            For i = 0 To 3
                ' Writes CSch as four zero-padded ASCII digits: CSch = 37 gives "0037", written as
                ' &H30 &H30 &H33 &H37.
                Ck1 = Asc(Int(Mid$(Strings.Right("0000" & LTrim(Str(CSch)), 4), i + 1, 1)))
                FilePut(CInt(FNum), Ck1)
                GetCkX(CkX_, Ck1, FNum)
            Next i
            Ck1 = &H41
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)
            s2 = Val(CStr(DatiEeprom(6)))
            ' DatiEeprom(6) is written as a letter offset from A: a value of 2 writes &H43, which
            ' is C.
            Ck1 = (s2 + &H41)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'campo Reserved = &H00
            For i = 0 To 7
                Ck1 = Int(0)
                FilePut(CInt(FNum), Ck1)
                GetCkX(CkX_, Ck1, FNum)
            Next i

            Ck1 = Int(32)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'DB prima param regolazione
            Ck1 = Int(DatiEeprom(7))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            For i = 0 To 7
                Ck1 = Int(0)
                FilePut(CInt(FNum), Ck1)
                GetCkX(CkX_, Ck1, FNum)
            Next i

            'DB prima param regolazione
            Ck1 = Int(DatiEeprom(8))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'Selector Scheme
            Ck1 = Int(DatiEeprom(9))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            Ck1 = Int(DatiEepromBoard(10))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            Ck1 = Int(DatiEepromBoard(11))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'campo Reserved
            Call GetAddr(&H1A39)
            ' Takes three bytes from DatiEeprom starting at Addr, after the call to
            ' GetAddr(&H1A39).
            Ck1 = Int(DatiEeprom(Addr))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)
            Ck1 = Int(DatiEeprom(Addr + 1))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)
            Ck1 = Int(DatiEeprom(Addr + 2))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'DB regolazioni
            Ck1 = Int(DatiEeprom(12))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'regolazione ch1
            Ck1 = Int(DatiEeprom(13))
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            'Valore Free
            Ck1 = Int(0)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            Ck1 = DatiEeprom(0)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            Ck1 = DatiEeprom(1)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            Ck1 = DatiEeprom(2)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            Ck1 = DatiEeprom(3)
            FilePut(CInt(FNum), Ck1)
            GetCkX(CkX_, Ck1, FNum)

            For i = 0 To 3
                Ck1 = &HFF
                FilePut(CInt(FNum), Ck1)
                GetCkX(CkX_, Ck1, FNum)
            Next i
            ' The dump covers DatiEeprom(0) to DatiEeprom(12927), which is 12928 values; indexes
            ' that ReadSave did not request keep whatever the array already held.
            For i = 0 To 12927
                'Scrittura iniziale
                Ck1 = DatiEeprom(i)
                FilePut(CInt(FNum), (DatiEeprom(i)))
                GetCkX(CkX_, Ck1, FNum)
            Next i

            'CkSum1
            CkL = CkX_ And &HFF
            CkH = CkX_ \ 256

            FilePut(CInt(FNum), CkL)

            FilePut(CInt(FNum), CkSep)

            FilePut(CInt(FNum), CkH)

            Finally
            'chiude il file
            FileClose(CInt(FNum))
            End Try
            'Ripulisce la title col nome del file aperto
            MDIForm.Text = ""
            ' The main title then shows the saved file's name with its extension.
            MDIForm.Text = My.Application.Info.AssemblyName + "-- FileOpen : " + N
        End If
    End Sub

    ''' <summary>
    ''' Adds V and a random filler byte (0 to 254, from Rnd) to the running sum and writes the
    ''' filler right after the byte just written. The sum is kept to 16 bits: &amp;HFFF0 plus
    ''' &amp;H20 plus 5 gives &amp;H10015, kept as &amp;H0015.
    ''' </summary>
    Private Sub GetCkX(ByRef CkX_, ByVal V, ByVal Number)

        Dim v1 As Byte
        CkX_ = CkX_ + V
        v1 = CByte(Int(Rnd() * &HFF))
        FilePut(CInt(Number), CByte(v1))
        CkX_ = CkX_ + v1
        CkX_ = CkX_ And &HFFFF
    End Sub
End Class
