' Drives a board's configuration either live over a serial link or offline from a .prm file, with
' Costanti.DatiEeprom as the shared working image that the child forms read and edit. Save fills
' the image from the board or from DatiEeprom, puts a header in front, spreads every byte over two
' file bytes and appends a 16-bit checksum. Load reverses that layout back into DatiEeprom, and
' Write Board sends DatiEeprom to the board in 16-byte blocks. Menu state follows Costanti.Connect
' and CostantiCheck.Livello and is set again each time the window is activated.
Imports System.IO.Ports
Imports System.IO


''' <summary>
''' Main MDI window. It keeps a 4096-byte memory image in dati and a 76-byte file header in
''' intestazione, and it enables or disables the configuration menus by connection state and
''' CostantiCheck.Livello. Each child form is made its child before it is shown (its own Load does
''' it too, late: under Mono a form made a child once its window exists keeps a second window that
''' gets messages after the form is closed, and the first one ends the program).
''' </summary>
Public Class MDIForm

    Private tutte_lingue As New ArrayList
    Private ComX(255) As ToolStripMenuItem


    Dim Porte
    Dim PortaSelezionata
    ''' <summary>
    ''' Dimensione is the highest index, not the count, so dati holds 4096 bytes. The file lengths
    ''' in Save and Load are built from Dimensione + 1.
    ''' </summary>
    Private Dimensione As Integer = 4095
    Private dati(Dimensione) As Byte
    Private intestazione(75) As Byte
    ''' <summary>
    ''' Copies the open forms into a local array and closes them in a second pass, because closing a
    ''' form inside a For Each over My.Application.OpenForms would change the collection being
    ''' enumerated. The main window and FrmSeriale are kept open, so a running serial session
    ''' survives. The static counter is reset to 0 on every call, so slots start again at 1.
    ''' </summary>
    Private Sub ChiudiForm()
        Static agincrdeconferma As Integer
        Dim i As Byte
        Dim frm(50)
        agincrdeconferma = 0
        For Each frm1 As Form In My.Application.OpenForms

            agincrdeconferma = agincrdeconferma + 1
            frm(agincrdeconferma) = frm1
        Next

        For i = 1 To agincrdeconferma
            Dim nome = frm(i)
            If nome.name <> "MDIForm" And nome.name <> "FrmSeriale" Then
                nome.close()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets the menu state every time the main window gets focus, so changes that child forms make
    ''' to Costanti.Connect or CostantiCheck.Livello show once the user returns. At level 0 while
    ''' connected, it calls the Connect/Disconnect handler, which picks its branch from the menu
    ''' text, and then locks the configuration menus.
    ''' </summary>
    Friend Sub MDIForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Select Case Costanti.Connect
            Case True
                Select Case CostantiCheck.Livello
                    Case 0
                        Call ConnectToolStripMenuItem_Click(smnuConnect, Nothing)
                        Call DisableMenu()
                    Case Else

                        Call EnableMenu()
                        Me.smnuDatiVendita.Enabled = True
                        Me.smnuGrafico.Enabled = True

                End Select

            Case False
                Select Case CostantiCheck.Livello
                    Case 0
                        Call DisableMenu()
                    Case Else

                        Me.mnuFile.Enabled = True
                        Me.smnuDatiVendita.Enabled = False
                        Me.smnuGrafico.Enabled = False
                End Select

        End Select
        ' The technical menu shows only at level 5, whether or not a board is connected.
        Me.TecnicoToolStripMenuItem.Visible = CostantiCheck.Livello = 5
    End Sub



    ''' <summary>
    ''' Offline, the save prompt appears only when mnuOpzioni is enabled, which EnableMenu does
    ''' after a file is loaded or created, and No is the default button. If any step throws,
    ''' FrmSeriale is still closed when connected.
    ''' </summary>
    Private Sub MDIForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim Answer As DialogResult
        Try

            If Costanti.Connect = True Then
                FrmSeriale.Close()
            Else
                If mnuOpzioni.Enabled = True Then
                    Answer = MessageBox.Show("Save configuration?", _
                    "Save", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2)
                    If Answer = Windows.Forms.DialogResult.Yes Then
                        Call smnuSave_Click(smnuSave, Nothing)
                    End If
                End If
            End If
        Catch
            If Costanti.Connect = True Then
                FrmSeriale.Close()
            End If
        End Try

        ' After closing, WINRALTATO.EXE is started from the parent of the application folder. Any
        ' failure is ignored, and End then stops the whole process.
        Try
            Dim Path As String
            Path = My.Application.Info.DirectoryPath
            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(Path)
            ChDir("..")
            Dim cartella As String
            cartella = CurDir()
            Dim file As String
            Dim prog As Integer
            file = Chr(34) & cartella & "\WINRALTATO.EXE" & Chr(34)
            ' The path is wrapped in double quotes so that Shell takes a folder name with spaces
            ' as one program path.
            prog = Shell(file, AppWinStyle.NormalFocus)
        Catch
        End Try
        End

    End Sub

    ''' <summary>
    ''' Costanti.Addloop entries 0 to 33000 start as the same blank string instead of Nothing.
    ''' </summary>
    Private Sub MDIForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i = 0 To 33000
            Costanti.Addloop(i) = "                       "
        Next

        Call OnSPanel()

        Call InitMDIForm()

        ' Only Connect and the file commands start usable. The configuration menus stay off until
        ' a connection, a loaded file or a new file turns them on through EnableMenu.
        smnuConnect.Enabled = True
        smnuWriteBoard.Enabled = False
        mnuDosi.Enabled = False
        mnuTempi.Enabled = False
        mnuConfigurazione.Enabled = False
        mnuTemperatura.Enabled = False
        mnuVending.Enabled = False
        mnuPagamento.Enabled = False
        mnuOpzioni.Enabled = False
        mnuItemNumber.Enabled = False
        mnuOrologio.Enabled = False
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' The branch is chosen by the menu text, not by Costanti.Connect. Other child forms are closed
    ''' first so that no screen keeps showing data from the previous session.
    ''' </summary>
    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuConnect.Click
        Call ChiudiForm()
        If smnuConnect.Text = "Connect" Then
            Me.Text = "WinGaia FennotoSa Fennoto200"
            Costanti.Connect = True
            FrmSeriale.Show()
            smnuConnect.Text = "Disconnect"
            smnuSave.Enabled = True
            smnuWriteBoard.Enabled = False

            ' ErroreSeriale is read right after FrmSeriale.Show, so it reports what happened while
            ' that form opened. When it is set, the flag is cleared so the next attempt starts
            ' fresh, and the menus are locked.
            If Costanti.ErroreSeriale = True Then
                FrmSeriale.Close()
                Costanti.ErroreSeriale = False
                smnuConnect.Text = "Connect"
                Call DisableMenu()
                Return
            End If
            ' FrmRead is opened only when the serial form reported no error.
            FrmRead.MdiParent = Me
            FrmRead.Show()

        Else
            ' Disconnect clears Connessione, Connect and Cript, and closes the port before closing
            ' its form.
            Costanti.Connessione = False
            Costanti.Connect = False
            smnuConnect.Text = "Connect"
            FrmSeriale.SerialPort1.Close()
            FrmSeriale.Close()
            Call DisableMenu()
            COM.Enabled = True
            Costanti.Cript = False
        End If

    End Sub

    ''' <summary>
    ''' Locks Save, Write Board, the configuration menus and the test menu. It leaves Connect, Load
    ''' and New alone, and also smnuDatiVendita and smnuGrafico, which MDIForm_Activated sets
    ''' itself.
    ''' </summary>
    Sub DisableMenu()
        smnuWriteBoard.Enabled = False
        smnuSave.Enabled = False
        mnuDosi.Enabled = False
        mnuTempi.Enabled = False
        mnuConfigurazione.Enabled = False
        mnuTemperatura.Enabled = False
        mnuVending.Enabled = False
        mnuPagamento.Enabled = False
        mnuOpzioni.Enabled = False
        mnuItemNumber.Enabled = False
        mnuOrologio.Enabled = False
        ssmnuSlave2.Enabled = False

        MnuTest.Enabled = False
    End Sub
    ''' <summary>
    ''' Turns on every configuration menu, and the second-slave ones only when Costanti.slaveC is
    ''' set. MnuTest is turned on only while connected and is never turned off here; only
    ''' DisableMenu does that.
    ''' </summary>
    Sub EnableMenu()
        mnuDosi.Enabled = True
        mnuTempi.Enabled = True
        mnuConfigurazione.Enabled = True
        mnuTemperatura.Enabled = True
        mnuVending.Enabled = True
        mnuPagamento.Enabled = True
        mnuOpzioni.Enabled = True
        mnuItemNumber.Enabled = True
        mnuOrologio.Enabled = True

        ' slaveC turns on the second-slave screens. It is set from header byte 69 when a file is
        ' loaded, and from the board's second-slave cell on Connect (FrmRead).
        If Costanti.slaveC = True Then
            ssmnuSlave2.Enabled = True
            smnuItemNumberSlave2.Enabled = True
            ssmnuPrezziSettori.Enabled = True
            ssmnuBattuteS2.Enabled = True
            ssmnuGratisS2.Enabled = True
            ssmnuProvaS2.Enabled = True
            ExtraTempiSpiraliToolStripMenuItem.Enabled = True
        Else
            ssmnuSlave2.Enabled = False
            smnuItemNumberSlave2.Enabled = False
            ssmnuPrezziSettori.Enabled = False
            ssmnuBattuteS2.Enabled = False
            ssmnuGratisS2.Enabled = False
            ssmnuProvaS2.Enabled = False
            ExtraTempiSpiraliToolStripMenuItem.Enabled = False
        End If
        If Costanti.Connect = True Then
            MnuTest.Enabled = True
        End If
    End Sub
    Private Sub ssmnuSlave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuSlave1.Click
        FrmConfCaldo.MdiParent = Me
        FrmConfCaldo.Show()
    End Sub

    Private Sub smnuMenuRidotto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuMenuRidotto.Click
        frmMenuRidotto.MdiParent = Me
        frmMenuRidotto.Show()
    End Sub


    Private Sub DevelopmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DevelopmentToolStripMenuItem.Click
        frmDevelopment.MdiParent = Me
        frmDevelopment.Show()

    End Sub

    Private Sub ssmnuGenerale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGenerale.Click
        FrmConfGen.MdiParent = Me
        FrmConfGen.Show()
    End Sub

    Private Sub smnuOpzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuOpzioni.Click
        FrmOpzioni.MdiParent = Me
        FrmOpzioni.Show()
    End Sub

    Private Sub smnuPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuPassword.Click
        FrmPassword.MdiParent = Me
        FrmPassword.Show()
    End Sub

    Private Sub smnuAzionePreventiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuAzionePreventiva.Click
        FrmAzPre.MdiParent = Me
        FrmAzPre.Show()

    End Sub

    Private Sub smnuDecontatori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuDecontatori.Click
        FrmDecontatori.MdiParent = Me
        FrmDecontatori.Show()
    End Sub

    Private Sub smnuSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuSet.Click
        FrmTemperatura.MdiParent = Me
        FrmTemperatura.Show()
    End Sub


    Private Sub smnuTempiSoglie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuTempiSoglie.Click
        FrmTempi.MdiParent = Me
        FrmTempi.Show()
    End Sub

    Private Sub mnuOrologio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrologio.Click
        FrmOrologio.MdiParent = Me
        FrmOrologio.Show()
    End Sub

    Private Sub smnuGrafico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuGrafico.Click
        frmGrafico.Show()
    End Sub

    ''' <summary>
    ''' The form is chosen by Funzioni.Is303 on Costanti.TipoMacchina, which Load takes from header
    ''' byte 67. Save stores board byte 56 there.
    ''' </summary>
    Private Sub smnuItemNumberSlave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuItemNumberSlave1.Click
        If Funzioni.Is303(Costanti.TipoMacchina) Then
            frmItemNumber1_bis.MdiParent = Me
            frmItemNumber1_bis.Show()
        Else
            frmItemNumber1.MdiParent = Me
            frmItemNumber1.Show()
        End If
    End Sub

    Private Sub smnuDosi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuDosi.Click
        FrmDosi.MdiParent = Me
        FrmDosi.Show()
    End Sub

    Private Sub smnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuExit.Click
        Me.Close()
    End Sub

    Private Sub smnuPreselezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuPreselezioni.Click
        FrmPreselezioni.MdiParent = Me
        FrmPreselezioni.Show()
    End Sub

    Private Sub smnuSistemiPagamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuSistemiPagamento.Click
        FrmPagamento.MdiParent = Me
        FrmPagamento.Show()
    End Sub

    Private Sub smnuMoneteBanconote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuMoneteBanconote.Click
        FrmMoneteBanconote.MdiParent = Me
        FrmMoneteBanconote.Show()

    End Sub

    Private Sub ssmnuImpostaPrezzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuImpostaPrezzi.Click
        FrmPrezzi.MdiParent = Me
        FrmPrezzi.Show()
    End Sub

    Private Sub ssmnuPrezziSelezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziSelezioni.Click
        FrmPrezziSel.MdiParent = Me
        FrmPrezziSel.Show()
    End Sub

    Private Sub ssmnuPrezziBricco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziBricco.Click
        FrmPrezziBricco.MdiParent = Me
        FrmPrezziBricco.Show()
    End Sub

    Private Sub ssmnuPrezziPreselezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziPreselezioni.Click
        FrmPrezziPresel.Show()
    End Sub

    Private Sub ssmnuImpostaSconti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuImpostaSconti.Click
        FrmSconti.MdiParent = Me
        FrmSconti.Show()
    End Sub

    Private Sub ssmnuScontiChiave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuScontiChiave.Click
        FrmScontiKey.MdiParent = Me
        FrmScontiKey.Show()
    End Sub

    Private Sub ssmnuScontiPreselezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuScontiPreselezioni.Click
        FrmScontiPresel.MdiParent = Me
        FrmScontiPresel.Show()
    End Sub

    Private Sub smnuTotali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuTotali.Click
        frmTotali.MdiParent = Me
        frmTotali.Show()
    End Sub

    Private Sub ssmnuBattuteS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuBattuteS1.Click
        frmBattuteCaldo.MdiParent = Me
        frmBattuteCaldo.Show()
    End Sub

    Private Sub ssmnuGratisS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGratisS1.Click
        frmGratisCaldo.MdiParent = Me
        frmGratisCaldo.Show()
    End Sub

    Private Sub ssmnuProvaS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuProvaS1.Click
        frmProvaCaldo.MdiParent = Me
        frmProvaCaldo.Show()
    End Sub

    Private Sub smnuBricco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuBricco.Click
        frmBricco.MdiParent = Me
        frmBricco.Show()
    End Sub

    Private Sub smnuAudit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuAudit.Click
        frmAudit.MdiParent = Me
        frmAudit.Show()
    End Sub

    Private Sub InfoPrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoPrg.Click
        FrmInfo.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        frmBattutePre.MdiParent = Me
        frmBattutePre.Show()
    End Sub

    Private Sub MoneteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoneteToolStripMenuItem.Click
        frmMonete.MdiParent = Me
        frmMonete.Show()
    End Sub

    Private Sub BanconoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BanconoteToolStripMenuItem.Click
        frmBanconote.MdiParent = Me
        frmBanconote.Show()
    End Sub


    ''' <summary>
    ''' Writes the .prm file that LoadToolStripMenuItem_Click reads back: a 76-byte header and 4096
    ''' data bytes, each followed by a filler byte, then a three-byte checksum trailer.
    ''' </summary>
    Private Sub smnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuSave.Click

        Dim i As Long
        Dim y() As Byte
        Dim Xrand As New System.Random
        Dim k() As Byte
        Dim f As Integer
        Dim f1 As Integer
        Dim f2 As Integer
        Dim F3 As Integer
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim if1 As Integer
        Dim j As Long
        If SaveFileDialog1.FileName.Length = 0 Then Exit Sub
        ToolStripProgressBar1.Maximum = Dimensione
        Me.Enabled = False
        Dim an(15) As Byte

        ' Live, FrmSeriale's port is closed so ReadWrite.TestComMDI can test Costanti.Pcom. On
        ' failure the port is reopened and nothing is saved. The board is then read in 256 blocks
        ' of 16 bytes, each address passed as a hex string; for example, if1 = 4080 is sent as
        ' "FF0".
        If Costanti.Connect Then
            FrmSeriale.SerialPort1.Close()

            If ReadWrite.TestComMDI(Costanti.Pcom, False) = False Then
                Me.Enabled = True
                FrmSeriale.SerialPort1.Open()
                Exit Sub
            End If
            For if1 = 0 To Dimensione Step 16
                ToolStripProgressBar1.Value = if1
                an = ReadWrite.Read(Hex(if1), 16, 80)
                For f = 0 To 15
                    dati(if1 + f) = an(f)
                Next

            Next

            SerialPort1.Close()
            FrmSeriale.SerialPort1.Open()
        Else
            ' Offline, the image is taken from Costanti.DatiEeprom as it stands.
            For F3 = 0 To Dimensione
                ToolStripProgressBar1.Value = F3
                dati(F3) = Costanti.DatiEeprom(F3)
            Next
        End If

        ToolStripProgressBar1.Value = 0
        Me.Enabled = True

        Dim name As String
        ' Keeps the text after the last directory separator and drops its last four characters.
        ' For example, "D:\cfg\Bar01.prm" gives "Bar01", which is then fitted to 13 characters; a
        ' 20-character name keeps only its first 13.
        name = SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

        name = name.Remove(name.Count - 4, 4)
        If name.Length > 13 Then
            name = name.Substring(0, 13)
        Else
            name = ReadWrite.Formatta(name, 13)
        End If

        ' Header bytes 0 to 12 hold the 13 name characters.
        For f1 = 0 To 12
            intestazione(f1) = CInt(Asc(name.Chars(f1)))
        Next


        For f2 = 13 To 31
            intestazione(f2) = 32 ' spazi
        Next
        intestazione(32) = 68 'D
        intestazione(33) = 84 'T
        Dim S1 As String
        ' Load accepts a file only if header bytes 34 to 39 read "0506AA". So CSch must format to
        ' "0506" and Costanti.Ver must be 0, since 0 + 65 is "A", for the saved file to open
        ' again.
        S1 = ReadWrite.Formatta(Costanti.CSch, 4, "0", False)
        intestazione(34) = Asc(S1(0))
        intestazione(35) = Asc(S1(1))
        intestazione(36) = Asc(S1(2))
        intestazione(37) = Asc(S1(3))
        intestazione(38) = 65 ''A
        intestazione(39) = Costanti.Ver + 65 'D
        For f2 = 40 To 47
            intestazione(f2) = 32 ' spazi
        Next
        ' 40-47 serial number
        intestazione(48) = CInt((Int(32))) ' Total copy
        ' numero di copie 1
        intestazione(49) = Costanti.cRev 'rev copia
        ' Numero revisine software 1
        ' 4 Bytes CRC
        intestazione(50) = 76
        intestazione(51) = 16
        intestazione(52) = 0
        intestazione(53) = 0
        ' Bytes 4/5 revisione del programma
        intestazione(54) = 255
        intestazione(55) = 1
        intestazione(56) = 0
        ' Bytes 57 to 66 are copied from the board image at offsets 672 to 684 before the image is
        ' shifted below.
        intestazione(57) = dati(675)
        intestazione(58) = Costanti.Rev
        intestazione(59) = dati(672)
        intestazione(60) = dati(673)
        intestazione(61) = dati(674)
        intestazione(62) = dati(680)
        intestazione(63) = dati(681)
        intestazione(64) = dati(682)
        intestazione(65) = dati(683)
        intestazione(66) = dati(684)
        ' Load reads byte 67 back into Costanti.TipoMacchina.
        intestazione(67) = dati(56) 'modifica per salvare Macchine slave qualsiasi
        intestazione(68) = 13
        ' 13 is binary 1101, so bit 0 is set; that is the only bit Load tests in header byte 69. A
        ' value of 0 leaves slaveC off after loading.
        If Costanti.slaveC = True Then
            intestazione(69) = 13
        Else
            intestazione(69) = 0
        End If

        intestazione(70) = 0
        intestazione(71) = 0
        intestazione(72) = 255
        intestazione(73) = 255
        intestazione(74) = 255
        intestazione(75) = 255
        ' y has 4172 bytes: the header at 0 to 75 and the data at 76 to 4171.
        ReDim y(Dimensione + 76)
        intestazione.CopyTo(y, 0)
        ' Shifts the image down 32 places: nuova(0..4063) = dati(32..4095), and the last 32 bytes
        ' become zero. Board bytes 0 to 31 are therefore never stored. Load puts zeros there and
        ' Write Board starts at address 32. dati is replaced by the shifted array, but every save
        ' fills all 4096 bytes again before shifting.
        Dim nuova(Dimensione) As Byte
        For j = 0 To Dimensione
            If j < 32 Then
                nuova(Dimensione - j) = 0
            Else
                nuova(j - 32) = dati(j)
            End If
        Next
        dati = nuova

        dati.CopyTo(y, 76)


        'inserisci in k gli elementi di y in posizione pari e casuali in posixione dispari

        ReDim k(y.Count * 2 + 2)
        For i = 0 To y.Count - 1
            k(2 * i) = y(i)
            k(2 * i + 1) = Xrand.Next(0, 255)
        Next


        ' Sums k(0) to k(8343), filler included, and masks to 16 bits once at the end. Load masks
        ' after every byte, which gives the same value modulo 65536. The trailer stores the low
        ' byte, then 7, then the high byte; for example, a sum of 0x1A2B3 becomes 0xA2B3 and is
        ' written as B3, 07, A2.
        i = 0
        Dim obyte As Long = 0
        For i = 0 To k.Count - 4

            obyte = obyte + k(i)

        Next
        obyte = obyte And &HFFFF
        k(k.Count - 1) = obyte \ 256
        k(k.Count - 2) = 7
        k(k.Count - 3) = obyte And &HFF

        ' The False argument makes WriteAllBytes replace an existing file instead of appending to
        ' it.
        My.Computer.FileSystem.WriteAllBytes(SaveFileDialog1.FileName, k, False)
        MsgBox("Salvataggio avvenuto con successo", MsgBoxStyle.Information)


    End Sub

    ''' <summary>
    ''' Reads a .prm file in the layout smnuSave_Click writes. It checks the length, the checksum
    ''' and the board code in that order, then copies the data into Costanti.DatiEeprom and turns on
    ''' the offline menus.
    ''' </summary>
    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuLoad.Click

        Dim checksum As Long
        Dim val3 As Byte
        Dim val1 As Byte
        Dim val2 As Byte
        Dim i As Long
        Dim CR As Long
        Dim val4, val5, val6 As Object
        Dim filename As String = ""
        Dim ver() As Byte
        ReDim ver(4171)

        Call ChiudiForm()


        ' Any live session is ended first through the Connect/Disconnect handler, so the loaded
        ' data is not mixed with a connected board.
        If Costanti.Connect = True Then
            Call ConnectToolStripMenuItem_Click(smnuConnect, Nothing)
        End If

        MenuStrip1.Enabled = False
        OpenFileDialog1.Filter = "Configuration Data (*.prm)|*.prm"
        OpenFileDialog1.Title = "Open an Configuration Data File"


        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            MenuStrip1.Enabled = True
            Exit Sub
        End If


        Dim fnum As Object
        fnum = FreeFile()

        ' Scans back from the end; InStr from position i finds a separator at or after i, so the
        ' first hit is the last separator. For example, in "C:\cfg\a.prm" (12 characters) the hit
        ' comes at i = 7 and Mid returns "a.prm". With no separator, filename stays empty.
        For i = OpenFileDialog1.FileName.Length To 1 Step -1
            If InStr(CInt(i), OpenFileDialog1.FileName, IO.Path.DirectorySeparatorChar) <> 0 Then

                filename = Mid(OpenFileDialog1.FileName, i + 1, OpenFileDialog1.FileName.Length - i)
                Exit For
            End If
        Next

        FileOpen(fnum, OpenFileDialog1.FileName, OpenMode.Binary, OpenAccess.Read)
        i = FileLen(OpenFileDialog1.FileName)
        ' Only two lengths are accepted: 2 * 4096 + 155 = 8347, exactly what Save writes, or 2 *
        ' 4096 + 91 = 8283. Any other length is rejected before reading.
        If FileLen(OpenFileDialog1.FileName) <> 2 * (Dimensione + 1) + 152 + 3 And FileLen(OpenFileDialog1.FileName) <> 2 * (Dimensione + 1) + 152 - 61 Then
            MsgBox("File non Valido. Lunghezza non Valida", MsgBoxStyle.Critical, "Errore File")
            FileClose(fnum)
            MenuStrip1.Enabled = True
            Exit Sub

        End If


        CR = 0

        ' Reads every byte except the last three, one at a time. Even positions go to ver, so an
        ' 8347-byte file gives 8344 reads and 4172 bytes of header and data. The checksum is kept
        ' within 16 bits at each step.
        For i = 0 To FileLen(OpenFileDialog1.FileName) - 4
            FileGet(fnum, val2)
            If i Mod 2 = 0 Then

                ver(CR) = val2
                CR = CR + 1
            End If

            checksum = (checksum + val2) And &HFFFF
        Next

        ' The trailer is read in the order Save wrote it: the low byte, then the 7 (read into val2
        ' and not checked), then the high byte.
        FileGet(fnum, val3)
        FileGet(fnum, val2)
        FileGet(fnum, val1)
        val4 = val1
        val5 = val3
        val6 = (val4 * 256) + val5


        If val6 <> checksum Then
            MsgBox("File non Valido. Checksum Errato", MsgBoxStyle.Critical, "Errore File")
            FileClose(fnum)
            MenuStrip1.Enabled = True
            Exit Sub
        End If
        Dim scheda As String

        scheda = Chr(ver(34)) & Chr(ver(35)) & Chr(ver(36)) & Chr(ver(37)) & Chr(ver(38)) & Chr(ver(39))
        If scheda <> "0506AA" Then
            MsgBox("File non Valido. Scheda non Compatibile", MsgBoxStyle.Critical, "Errore File")
            FileClose(fnum)
            MenuStrip1.Enabled = True
            Exit Sub
        End If


        ' ver(53 + 16) is header byte 69, and only its bit 0 decides slaveC.
        If (ver(53 + 16) And 1) = &H1 Then
            Costanti.slaveC = True
        Else
            Costanti.slaveC = False
        End If

        Costanti.TipoMacchina = ver(67)

        ' Board bytes 0 to 31 are zeroed, and ver(76..4139) goes to DatiEeprom(32..4095), which
        ' undoes the 32-byte shift done at save time.
        For i = 0 To 31
            Costanti.DatiEeprom(i) = 0
        Next

        For i = 0 To 4096 - 32 - 1
            Costanti.DatiEeprom(i + 32) = ver(76 + i)
        Next

        FileClose(fnum)
        ' Connect is cleared before OpenSconf and EnableMenu, so the test menu is not turned on
        ' for file data.
        Costanti.Connect = False
        Call OpenSconf()

        Call EnableMenu()


        smnuWriteBoard.Enabled = True
        smnuSave.Enabled = True
        MenuStrip1.Enabled = True
        Me.Text = ""
        Me.Text = "WinGaia FennotoSa Fennoto200 -- FileOpen : " + filename
    End Sub

    ''' <summary>
    ''' Starts an empty offline configuration: all 4096 bytes are zeroed, Connect is cleared, the
    ''' editing menus are turned on and ForSelOffline is opened.
    ''' </summary>
    Private Sub NewFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFileToolStripMenuItem.Click
        Call ChiudiForm()
        For i = 0 To 4095
            Costanti.DatiEeprom(i) = 0
        Next
        Costanti.Connect = False
        Call OpenSconf()
        Call EnableMenu()
        smnuWriteBoard.Enabled = True
        smnuSave.Enabled = True
        MenuStrip1.Enabled = True
        ForSelOffline.MdiParent = Me
        ForSelOffline.Show()


    End Sub

    ''' <summary>
    ''' Connect is set before FrmSeriale is shown, and the port is closed so TestComMDI can test
    ''' Costanti.Pcom. DatiEeprom 32 to 4095 is sent in 254 blocks of 16 bytes, at 32, 48 and so on
    ''' up to 4080; bytes 0 to 31 are never sent, which matches the file layout.
    ''' </summary>
    Private Sub smnuWriteBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuWriteBoard.Click
        Costanti.Connect = True
        Me.Enabled = False
        FrmSeriale.Show()
        FrmSeriale.SerialPort1.Close()
        If ReadWrite.TestComMDI(Costanti.Pcom, False) = False Then
            FrmSeriale.Close()
            Costanti.Connect = False
            Me.Enabled = True
            Exit Sub
        End If
        ToolStripProgressBar1.Maximum = 4095
        Dim txt(15) As Byte

        For i = 32 To 4095 Step 16
            ToolStripProgressBar1.Value = i
            For k = 0 To 15
                txt(k) = Costanti.DatiEeprom(i + k)
            Next

            If ReadWrite.Write(Hex(i), txt, 80) = False Then
                ToolStripProgressBar1.Value = 0
                SerialPort1.Close()

                MsgBox("Writing error, repeat operation!", MsgBoxStyle.Critical)
                Me.Enabled = True
                Exit Sub
            End If

            ' Blocks starting from 32 through 1264, 78 in all, are sent a second time with a last
            ' argument of 0 instead of 80. Any failed write stops the loop, and blocks already
            ' sent stay written.
            If i <= 1264 Then
                If ReadWrite.Write(Hex(i), txt, 0) = False Then
                    ToolStripProgressBar1.Value = 0
                    SerialPort1.Close()

                    MsgBox("Writing error, repeat operation!", MsgBoxStyle.Critical)
                    Me.Enabled = True
                    Exit Sub
                End If
            End If
        Next
        ' After a full write the menus are set as for a live session, and the Connect item reads
        ' "Disconnect" so its next click takes the disconnect branch.
        ToolStripProgressBar1.Value = 0
        SerialPort1.Close()
        MsgBox("Writing successfull!", MsgBoxStyle.Information)
        Me.Enabled = True
        NewFileToolStripMenuItem.Enabled = True
        smnuLoad.Enabled = True
        smnuSave.Enabled = True
        smnuConnect.Enabled = True
        smnuConnect.Text = "Disconnect"
        smnuWriteBoard.Enabled = False
        smnuExit.Enabled = True

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        FrmCancella.MdiParent = Me
        FrmCancella.Show()

    End Sub

    Private Sub ssmnuSlave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuSlave2.Click
        FrmConfFreddo.MdiParent = Me
        FrmConfFreddo.Show()
    End Sub

    Private Sub smnuItemNumberSlave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuItemNumberSlave2.Click
        FrmItemNumberSpirali.MdiParent = Me
        FrmItemNumberSpirali.Show()
    End Sub

    Private Sub ssmnuPrezziSettori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziSettori.Click
        FrmPrezziSpirali.MdiParent = Me
        FrmPrezziSpirali.Show()
    End Sub

    Private Sub ssmnuBattuteS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuBattuteS2.Click
        FrmBattureSpirali.MdiParent = Me
        FrmBattureSpirali.Show()
    End Sub

    Private Sub ssmnuGratisS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGratisS2.Click
        FrmGratisSpirali.MdiParent = Me
        FrmGratisSpirali.Show()
    End Sub

    Private Sub ssmnuProvaS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuProvaS2.Click
        FrmProvaSpirali.MdiParent = Me
        FrmProvaSpirali.Show()
    End Sub

    Private Sub ExtraTempiSpiraliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraTempiSpiraliToolStripMenuItem.Click
        FrmExtraTempi.MdiParent = Me
        FrmExtraTempi.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuTest.Click
        FrmInOut.MdiParent = Me
        FrmInOut.Show()
    End Sub

    Private Sub TecnicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TecnicoToolStripMenuItem.Click
        FrmTecnico.MdiParent = Me
        FrmTecnico.Show()
    End Sub
End Class
