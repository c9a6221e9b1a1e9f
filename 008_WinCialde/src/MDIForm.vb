''' <summary>
''' MDI parent window of a configuration tool. It opens the child forms from its menus and gets data
''' either by connecting to a board through FrmSeriale or by loading a .prm file into the shared
''' arrays DatiEeprom and Slave. Menu captions come from row 0 of MessaggiLingue.Matrice, filled
''' from a .lng file. On load it fills the shared Addloop buffer, tests COM ports 1 to 4, leaves
''' only Load and Connect enabled, builds the language menu and starts Timer1, whose first tick
''' applies the captions. Module-level flags such as Connect, ErroreSeriale, FlagEvent and Pcom are
''' shared with the child forms. Closing or Exit launches WINRALTATO.EXE and ends the process with
''' End.
''' </summary>
Public Class MDIForm

    ''' <summary>
    ''' Count of open forms found by ChiudiForm's last pass; it is used as the upper index, because
    ''' FRM is filled from index 1.
    ''' </summary>
    Private au As Integer
    Private Sub ChiudiForm()

        ' Closes every open form except the MDI parent and FrmSeriale. The forms are copied into
        ' FRM first, so that closing them does not change OpenForms while it is being enumerated.
        ' FRM has slots 1 to 50, with slot 0 unused.
        Dim Fr As Form
        Dim lungh As Byte

        Dim FRM(50) As Object

        au = 0
        ' The first pass only collects the forms; the second pass closes them.
        For Each Fr In My.Application.OpenForms
            au = au + 1
            FRM(au) = Fr
        Next

        For lungh = 1 To au
            Fr = FRM(lungh)
            With Fr
                ' Forms are matched by Name, so the serial form and the parent always stay open.
                If .name <> "MDIForm" And .name <> "FrmSeriale" Then .close()
            End With
        Next


    End Sub
    Private Sub MDIForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Runs on a real close and is also called directly by the Exit menu with e set to Nothing;
        ' e is never read. FrmSeriale is closed only while Connect is True, and any error doing so
        ' is ignored.
        Try
            If Connect = True Then FrmSeriale.Close()
        Catch
        End Try

        'exec WINRALTATO
        Try
            ' These statements launch WINRALTATO.EXE from the parent of the application folder.
            ' ChDrive comes first because ChDir alone does not change the current drive. Any
            ' failure is ignored.
            Dim cC As Object
            Dim prgc As Object
            Dim PGC As Object
            Dim prgshell As Object

            cC = My.Application.Info.DirectoryPath
            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(cC)
            ChDir("..")
            prgc = CurDir()
            ' The quotes around the path let Shell start the program even if the folder name has
            ' spaces.
            prgshell = Chr(34) + prgc + "\WINRALTATO.EXE" + Chr(34)
            ' Style 1 shows the new program normally and focused. False means Shell returns
            ' without waiting for it to finish.
            PGC = Shell(prgshell, 1, False)
        Catch
        End Try

        End
    End Sub

    ''' <summary>
    ''' Startup order: it resets the shared buffer, probes the ports, sets the menus, then loads the
    ''' language before Timer1 is started.
    ''' </summary>
    Private Sub MDIForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim I As Long

        ' Every entry 0 to 33000 of the shared Addloop gets the same blank string.
        For I = 0 To 33000
            Addloop(I) = "                       "
        Next

        'Initialize Program
        OKCom = False
        ' Each of ports 1 to 4 is tested in turn with the second argument True. SelectCOM_Click
        ' uses False for a single manual choice.
        For I = 1 To 4
            FrmSeriale.TestCom(I, True)
        Next
        OnSPanel()

        ' Until a file is loaded or a board is connected, only Load and Connect are enabled. The
        ' disconnect branch of the Connect handler restores this same set.
        smnuLoad.Enabled = True
        smnuConnect.Enabled = True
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
        mnuTest.Enabled = False

        ' CaricaLingueMenu fills MessaggiLingue.Matrice. InitMenu, which reads it, runs on the
        ' first Timer1 tick.
        CaricaLingueMenu()
        Timer1.Enabled = True
        OpenSconf()

        'MODALITA DEMO
        If CostantiCheck.Livello = 0 Then
            smnuConnect.Enabled = False
            smnuWriteBoard.Enabled = False
            Me.Text = Me.Text & " - DEMO"
        End If

    End Sub
    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuConnect.Click
        'Connessione con la scheda
        ChiudiForm()
        ' Child forms are closed first, so none stay open across a connect or disconnect.
        If smnuConnect.Text = MessaggiLingue.Matrice(0, 5) Then
            smnuLoad.Enabled = False
            Connect = True
            ' Connect is set before FrmSeriale is shown. If showing it sets ErroreSeriale, the
            ' block below rolls the flags and the caption back and clears the error for the next
            ' try.
            FrmSeriale.Show()
            smnuConnect.Text = MessaggiLingue.Matrice(0, 4)
            If ErroreSeriale = True Then
                FrmSeriale.Close()
                ErroreSeriale = False
                Connect = False
                smnuLoad.Enabled = True
                smnuConnect.Text = MessaggiLingue.Matrice(0, 5)
                Exit Sub
            End If

            ' Reading is shown only when the serial form opened without error.
            Reading.Show()

            Me.Text = My.Application.Info.AssemblyName

        Else
            ' Disconnect: the port is closed before its form, then the menus go back to the
            ' startup state.
            Connect = False
            smnuConnect.Text = MessaggiLingue.Matrice(0, 5)

            FrmSeriale.SerialPort1.Close()
            FrmSeriale.Close()

            smnuLoad.Enabled = True
            smnuConnect.Enabled = True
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
            mnuTest.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' One handler serves all four COM items. Name.Substring(4) drops the first four characters, so
    ''' "smnuCOM3" becomes "COM3". All checks are cleared first, so while Connect is True no COM
    ''' item stays checked. The USB item's check is not touched here.
    ''' </summary>
    Private Sub SelectCOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuCOM1.Click, smnuCOM2.Click, smnuCOM3.Click, smnuCOM4.Click

        Nome = sender.Name
        smnuCOM1.Checked = False
        smnuCOM2.Checked = False
        smnuCOM3.Checked = False
        smnuCOM4.Checked = False

        Select Case Nome.substring(4)
            Case "COM1"
                If Connect = False Then
                    FrmSeriale.TestCom(1, False)
                    smnuCOM1.Checked = True
                End If
            Case "COM2"
                If Connect = False Then
                    FrmSeriale.TestCom(2, False)
                    smnuCOM2.Checked = True
                End If
            Case "COM3"
                If Connect = False Then
                    FrmSeriale.TestCom(3, False)
                    smnuCOM3.Checked = True
                End If
            Case "COM4"
                If Connect = False Then
                    FrmSeriale.TestCom(4, False)
                    smnuCOM4.Checked = True
                End If
        End Select
    End Sub

    Private Sub SelectUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuUSB.Click
        ' Every COM item and the USB item are unchecked first. If GetUSB returns an empty string,
        ' none stays checked after the error message.
        smnuCOM1.Checked = False
        smnuCOM2.Checked = False
        smnuCOM3.Checked = False
        smnuCOM4.Checked = False
        smnuUSB.Checked = False

        Dim USB
        USB = GetUSB()
        If USB <> "" Then
            ' Pcom gets the number after the first three characters. For example, "COM7" gives
            ' Mid("COM7", 4, 1) = "7", and Val turns that into 7.
            Pcom = Val(Mid(USB, 4, Len(USB) - 3))
            smnuUSB.Checked = True
        Else
            Dim message As Object
            message = "  Com Port Not Available" & vbCr
            message = message + "please select a NEW Com Port"
            MsgBox(message, MsgBoxStyle.Critical, "Error COM Port")
            Exit Sub
        End If
    End Sub
    Private Sub InfoPrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoPrg.Click
        ' Same pattern for every menu item that opens a form: it sets the default instance's
        ' MdiParent to this window, then shows it as a child. Clicking again reuses the same
        ' instance.
        FrmInfo.MdiParent = Me
        FrmInfo.Show()
    End Sub
    Private Sub ImpostaPrezzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuImpostaPrezzi.Click
        FrmPrezzi.MdiParent = Me
        FrmPrezzi.Show()
    End Sub
    Private Sub MenùPagamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuSistemiPagamento.Click
        FrmPagamento.MdiParent = Me
        FrmPagamento.Show()
    End Sub
    Private Sub MenùDosi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuDosi.Click
        FrmDosi.MdiParent = Me
        FrmDosi.Show()
    End Sub
    Private Sub Generale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGenerale.Click
        FrmConfGen.MdiParent = Me
        FrmConfGen.Show()
    End Sub
    Private Sub Slave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuSlave1.Click
        FrmConfCaldo.MdiParent = Me
        FrmConfCaldo.Show()
    End Sub
    Private Sub Slave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuSlave2.Click
        ' FrmConfFreddo serves both slave 2 and slave 3, and FlagEvent tells it which one. The
        ' other slave's item is disabled here, and this class never enables it again.
        ssmnuSlave3.Enabled = False
        FlagEvent = 2
        FrmConfFreddo.MdiParent = Me
        FrmConfFreddo.Show()
    End Sub
    Private Sub Slave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuSlave3.Click
        ' Mirror of Slave2_Click: FlagEvent 3 selects slave 3, and the slave 2 item is disabled.
        ssmnuSlave2.Enabled = False
        FlagEvent = 3
        FrmConfFreddo.MdiParent = Me
        FrmConfFreddo.Show()
    End Sub
    Private Sub MenuPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuPassword.Click
        FrmPassword.MdiParent = Me
        FrmPassword.Show()
    End Sub
    Private Sub MenùMoneteBanconote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuMoneteBanconote.Click
        FrmMoneteBanconote.MdiParent = Me
        FrmMoneteBanconote.Show()
    End Sub
    Private Sub MenùImpostaSconti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuImpostaSconti.Click
        FrmSconti.MdiParent = Me
        FrmSconti.Show()
    End Sub
    Private Sub MenùScontiChiave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuScontiChiave.Click
        FrmScontiKey.MdiParent = Me
        FrmScontiKey.Show()
    End Sub
    Private Sub MenùPreselezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuPreselezioni.Click
        FrmPreselezioni.MdiParent = Me
        FrmPreselezioni.Show()
    End Sub
    Private Sub Opzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuOpzioni.Click
        FrmOpzioni.MdiParent = Me
        FrmOpzioni.Show()
    End Sub
    Private Sub MenùOrologio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrologio.Click
        FrmOrologio.MdiParent = Me
        FrmOrologio.Show()
    End Sub
    Private Sub Temperatura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuSet.Click
        FrmTemperatura.MdiParent = Me
        FrmTemperatura.Show()
    End Sub
    Private Sub TempiSoglie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuTempiSoglie.Click
        FrmTempi.MdiParent = Me
        FrmTempi.Show()
    End Sub
    Private Sub PrezziPreselezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziPreselezioni.Click
        FrmPrezziPresel.MdiParent = Me
        FrmPrezziPresel.Show()
    End Sub
    Private Sub ScontiPreselezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuScontiPreselezioni.Click
        FrmScontiPresel.MdiParent = Me
        FrmScontiPresel.Show()
    End Sub
    Private Sub PrezziSelezioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziSelezioni.Click
        FrmPrezziSel.MdiParent = Me
        FrmPrezziSel.Show()
    End Sub
    Private Sub PrezziBricco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuPrezziBricco.Click
        FrmPrezziBricco.MdiParent = Me
        FrmPrezziBricco.Show()
    End Sub
    Private Sub MenùPrezziSettSlave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sssmnuSlave2.Click
        ' Same scheme for FrmPrezziSett: FlagEvent 2 and the slave 3 sector-price item is
        ' disabled.
        sssmnuSlave3.Enabled = False
        FlagEvent = 2
        FrmPrezziSett.MdiParent = Me
        FrmPrezziSett.Show()
    End Sub
    Private Sub MenùPrezziSettSlave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sssmnuSlave3.Click
        ' FlagEvent 3 for FrmPrezziSett, and the slave 2 sector-price item is disabled.
        sssmnuSlave2.Enabled = False
        FlagEvent = 3
        FrmPrezziSett.MdiParent = Me
        FrmPrezziSett.Show()
    End Sub
    Private Sub MenùMessaggiCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuMessaggiCustom.Click
        FrmMess.MdiParent = Me
        FrmMess.Show()
    End Sub
    Private Sub MenùAzionePreventiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuAzionePreventiva.Click
        FrmAzPre.MdiParent = Me
        FrmAzPre.Show()
    End Sub
    Private Sub Decontatori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuDecontatori.Click
        FrmDecontatori.MdiParent = Me
        FrmDecontatori.Show()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuExit.Click
        ' Exit runs the FormClosed handler directly. That handler ends the process with End, so
        ' control never returns here.
        MDIForm_FormClosed(Me, Nothing)
    End Sub
    Private Sub IN_Slave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuItemNumberSlave1.Click
        'Item Number Slave1
        frmItemNumber1.MdiParent = Me
        ' Each slave has its own item-number form, so these three handlers do not use FlagEvent.
        frmItemNumber1.Show()
    End Sub
    Private Sub IN_Slave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuItemNumberSlave2.Click
        'Item Number Slave2
        frmItemNumber2.MdiParent = Me
        frmItemNumber2.Show()
    End Sub
    Private Sub IN_Slave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuItemNumberSlave3.Click
        'Item Number Slave3
        frmItemNumber3.MdiParent = Me
        frmItemNumber3.Show()
    End Sub
    Private Sub smnuET2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuET2.Click
        'Extra Tempi Spirale Slave2
        frmExtratempi2.MdiParent = Me
        ' Extra spiral-time forms exist only for slaves 2 and 3, one form each.
        frmExtratempi2.Show()
    End Sub
    Private Sub smnuET3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuET3.Click
        'Extra Tempi Spirale Slave3
        frmExtratempi3.MdiParent = Me
        frmExtratempi3.Show()
    End Sub
    Private Sub smnuTotali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuTotali.Click
        'Totali
        frmTotali.MdiParent = Me
        frmTotali.Show()
    End Sub

    Private Sub ssmnuBattuteS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuBattuteS1.Click
        'DATI VENDITA BATTUTE SLAVE 1
        frmBattuteS1.MdiParent = Me
        ' Sales-data forms are separate per slave and per kind (Battute, Gratis, Prova). None of
        ' them depends on FlagEvent.
        frmBattuteS1.Show()
    End Sub
    Private Sub ssmnuBattuteS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuBattuteS2.Click
        'DATI VENDITA BATTUTE SLAVE 2
        frmBattuteS2.MdiParent = Me
        frmBattuteS2.Show()
    End Sub
    Private Sub ssmnuBattuteS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuBattuteS3.Click
        'DATI VENDITA BATTUTE SLAVE 3
        frmBattuteS3.MdiParent = Me
        frmBattuteS3.Show()
    End Sub

    Private Sub ssmnuGratisS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGratisS1.Click
        'DATI VENDITA GRATIS SLAVE 1
        frmGratisS1.MdiParent = Me
        frmGratisS1.Show()
    End Sub
    Private Sub ssmnuGratisS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGratisS2.Click
        'DATI VENDITA GRATIS SLAVE 2
        frmGratisS2.MdiParent = Me
        frmGratisS2.Show()
    End Sub
    Private Sub ssmnuGratisS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGratisS3.Click
        'DATI VENDITA GRATIS SLAVE 3
        frmGratisS3.MdiParent = Me
        frmGratisS3.Show()
    End Sub
    Private Sub smnuBricco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuBricco.Click
        'DATI VENDITA BRICCO
        frmBricco.MdiParent = Me
        frmBricco.Show()
    End Sub

    Private Sub ssmnuProvaS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuProvaS1.Click
        'DATI VENDITA PROVA 1 SLAVE 1
        frmProvaS1.MdiParent = Me
        frmProvaS1.Show()
    End Sub
    Private Sub ssmnuProvaS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuProvaS2.Click
        'DATI VENDITA PROVA 1 SLAVE 2
        frmProvaS2.MdiParent = Me
        frmProvaS2.Show()
    End Sub

    Private Sub ssmnuProvaS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuProvaS3.Click
        'DATI VENDITA PROVA 1 SLAVE 3
        frmProvaS3.MdiParent = Me
        frmProvaS3.Show()
    End Sub

    Private Sub smnuAudit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuAudit.Click
        'DATI VENDITA AUDIT
        frmAudit.MdiParent = Me
        frmAudit.Show()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuSave.Click
        FrmSave.MdiParent = Me
        FrmSave.Show()
    End Sub
    Private Sub WriteBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuWriteBoard.Click
        ' It marks the board as connected and shows FrmSeriale before FrmWriting, without calling
        ' ChiudiForm. The Connect caption is switched to Matrice(0, 4), so the next Connect click
        ' takes the disconnect branch.
        smnuLoad.Enabled = False
        Connect = True
        FrmSeriale.Show()

        smnuConnect.Text = MessaggiLingue.Matrice(0, 4)
        Me.Text = ""
        Me.Text = My.Application.Info.AssemblyName
        FrmWriting.MdiParent = Me
        FrmWriting.Show()
    End Sub
    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuLoad.Click
        ' Loads a .prm file into DatiEeprom and Slave. The local Addloop (bytes 0 to 13003) hides
        ' the shared Addloop of the same name inside this method. MenuStrip1 stays disabled during
        ' the load, and each exit path enables it again.
        Dim Addloop(13003) As Byte
        Dim Chk As Long
        Dim C As Byte
        Dim B As Byte
        Dim D As Byte
        Dim Scheda, K, J As Object
        Dim FResult, A, L, I As Object
        Dim LenString As String = ""
        ChiudiForm()
        MenuStrip1.Enabled = False
        OpenFileDialog1.Filter = "Configuration Data (*.prm)|*.prm"
        OpenFileDialog1.Title = "Open an Configuration Data File"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            MenuStrip1.Enabled = True

            Exit Sub
        Else
            ' FreeFile gives an unused file number. Each early exit below closes it before
            ' returning.
            FResult = FreeFile()
            ' Scanning down from the end, the first L where InStr finds a separator at or after L
            ' is the position of the last separator, so LenString gets the bare file name. With no
            ' separator LenString stays empty.
            For L = OpenFileDialog1.FileName.Length To 1 Step -1
                If InStr(L, OpenFileDialog1.FileName, IO.Path.DirectorySeparatorChar) <> 0 Then
                    LenString = Mid(OpenFileDialog1.FileName, L + 1, OpenFileDialog1.FileName.Length - L)
                    Exit For
                End If
            Next L


            FileOpen(FResult, OpenFileDialog1.FileName, OpenMode.Binary, OpenAccess.Read)
            If FileLen(OpenFileDialog1.FileName) = 25854 Or FileLen(OpenFileDialog1.FileName) > 2 * (UBound(Addloop) + 1) + 3 Then
                MsgBox("File non Valido. Lunghezza non Valida", MsgBoxStyle.Critical, "Errore File")
                FileClose(FResult)
                MenuStrip1.Enabled = True

                Exit Sub
            End If

            I = 0
            ' Reads every byte except the last three, one at a time from the current position
            ' (record -1). Only even offsets are kept, but every byte read goes into Chk, a 16-bit
            ' sum that wraps at 65536.
            For L = 0 To FileLen(OpenFileDialog1.FileName) - 4
                FileGet(FResult, B, -1)
                If L Mod 2 = 0 Then
                    Addloop(I) = B
                    I = I + 1
                End If
                Chk = (Chk + B) And &HFFFF
            Next L
            ' The last three bytes form the trailer. The stored checksum is D as the high byte and
            ' C as the low byte; B is read but not used in the check. For example, C = &H34 and D
            ' = &H12 give J = &H1234 = 4660, which must equal Chk.
            FileGet(FResult, C, -1)
            FileGet(FResult, B, -1)
            FileGet(FResult, D, -1)

            A = D
            K = C
            J = (A * 256) + K
            If J <> Chk Then
                MsgBox("File non Valido. Checksum Errato", MsgBoxStyle.Critical, "Errore File")
                FileClose(FResult)
                MenuStrip1.Enabled = True
                Exit Sub
            End If

            ' The six kept bytes at indexes 34 to 39 are read as characters. They must spell
            ' "0331AB" exactly, or the file is refused.
            Scheda = (Chr(Addloop(34))) + (Chr(Addloop(35))) + (Chr(Addloop(36))) + _
            (Chr(Addloop(37))) + (Chr(Addloop(38))) + (Chr(Addloop(39)))

            If Scheda <> "0331AB" Then
                MsgBox("File non Valido. Scheda non Compatibile", MsgBoxStyle.Critical, "Errore File")
                FileClose(FResult)
                MenuStrip1.Enabled = True
                Exit Sub
            End If

            ' Copies 12928 bytes starting at index 76. The last source index is 76 + 12927 =
            ' 13003, which is the top of Addloop.
            For L = 0 To 12927
                DatiEeprom(L) = Addloop(76 + L)
            Next L
            ' Indexes 68 to 71 fill Slave(1) to Slave(4).
            Slave(1) = Addloop(68)
            Slave(2) = Addloop(69)
            Slave(3) = Addloop(70)
            Slave(4) = Addloop(71)

            FileClose(FResult)
            ' Connect is set to False because the data now comes from the file, not the board.
            ' Write Board becomes available, so the data can be sent to a board.
            Connect = False
            OpenSconf()
            Reading.Show()
            smnuWriteBoard.Enabled = True
            MenuStrip1.Enabled = True
            Me.Text = ""
            ' The title shows the bare file name found by the scan above. It is empty if the path
            ' had no separator.
            Me.Text = My.Application.Info.AssemblyName & "-- FileOpen : " & LenString


        End If

        ' The title was just rewritten, so the demo suffix is added again. The Cancel path leaves
        ' earlier, so this line does not run for it.
        If CostantiCheck.Livello = 0 Then
            Me.Text = Me.Text & " - DEMO"
        End If

    End Sub
    Private Sub smnModemGSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuModemGSM.Click
        frmGSM.MdiParent = Me
        frmGSM.Show()
    End Sub
    Private Sub smnuLingue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuLingue1.Click, smnuLingue2.Click, smnuLingue3.Click, smnuLingue4.Click, smnuLingue5.Click, smnuLingue6.Click, smnuLingue7.Click, smnuLingue8.Click, smnuLingue9.Click
        ' One handler serves all nine language items. Clicking the language already checked does
        ' nothing. Otherwise the .lng file named after the caption is loaded from the current
        ' directory, and the menus and the messages of open forms are refreshed.
        Dim I As Object
        If sender.checked = True Then Exit Sub
        LoadFileLNG(sender.text + ".lng")
        InitMenu()
        For Each I In My.Application.OpenForms
            With I
                ' The call is late-bound, so every open form other than MDIForm and FrmSeriale
                ' must expose InitMessaggi.
                If .Name <> "MDIForm" And .Name <> "FrmSeriale" Then .InitMessaggi()
            End With
        Next
    End Sub
    Sub CaricaLingueMenu()
        ' Fills up to nine language items from the *.lng files in the application folder. It then
        ' loads the language named on the first line of Lingua.ini, or the first item's language
        ' if none matches.
        Dim nome As String
        Dim Lingua As String
        Dim I As Byte

        ' Changes to the application folder, so Dir and the relative names in LoadMatrice and
        ' Lingua.ini resolve there.
        ChDir(My.Application.Info.DirectoryPath)
        nome = Dir("*.lng")

        If nome = "" Then
            MsgBox("Language files not found", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End If

        I = 0
        ' Cutting the last four characters removes ".lng", so "English.lng" becomes "English".
        nome = Mid(nome, 1, nome.Length - 4)

        Do
            I = I + 1
            Select Case I
                Case 1
                    smnuLingue1.Text = nome
                    smnuLingue1.Visible = True
                Case 2
                    smnuLingue2.Text = nome
                    smnuLingue2.Visible = True
                Case 3
                    smnuLingue3.Text = nome
                    smnuLingue3.Visible = True
                Case 4
                    smnuLingue4.Text = nome
                    smnuLingue4.Visible = True
                Case 5
                    smnuLingue5.Text = nome
                    smnuLingue5.Visible = True
                Case 6
                    smnuLingue6.Text = nome
                    smnuLingue6.Visible = True
                Case 7
                    smnuLingue7.Text = nome
                    smnuLingue7.Visible = True
                Case 8
                    smnuLingue8.Text = nome
                    smnuLingue8.Visible = True
                Case 9
                    smnuLingue9.Text = nome
                    smnuLingue9.Visible = True
            End Select
            nome = Dir()
            If nome <> "" Then nome = Mid(nome, 1, nome.Length - 4)
        Loop Until nome = "" Or I > 9


        ' From here on, a missing Lingua.ini (error 53, file not found) or an empty one (error 62,
        ' input past end of file) falls back to the first listed language. Any other error,
        ' including one raised inside LoadFileLNG, is shown in a message box.
        On Error GoTo myhandle
        FileOpen(1, "Lingua.ini", OpenMode.Input)
        Lingua = LineInput(1)
        FileClose(1)

        nome = Dir("*.lng")
        Do
            If Lingua = Mid(nome, 1, nome.Length - 4) Then
                LoadFileLNG(nome)
                Exit Sub
            End If
            nome = Dir()
        Loop Until nome = ""
        ' No .lng file matched the ini line, so the first menu item's language is used.
        LoadFileLNG(smnuLingue1.Text + ".lng")
        Exit Sub
myhandle:
        If Err.Number = 53 Or Err.Number = 62 Then
            FileClose(1)
            LoadFileLNG(smnuLingue1.Text + ".lng")
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical, "ERROR")
        End If
    End Sub
    Sub LoadFileLNG(ByVal nome As String)
        ' Loads the strings, then checks only the item whose caption equals the name without its
        ' four-character extension and unchecks the rest. Passing "English.lng" checks the item
        ' captioned "English".
        LoadMatrice(nome)
        With smnuLingue1
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue2
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue3
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue4
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue5
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue6
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue7
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue8
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
        With smnuLingue9
            If .Text = Mid(nome, 1, nome.Length - 4) Then
                .Checked = True
            Else
                .Checked = False
            End If
        End With
    End Sub
    Sub LoadMatrice(ByVal nome As String)
        ' Reads a .lng file into MessaggiLingue.Matrice. A line starting with "&&&" opens a new
        ' row, and the text after the marker is stored in column 0. Each later line fills columns
        ' 1, 2 and so on of that row. For example, "&&& Menu", then "File", then "Load" give
        ' (0,0)="Menu", (0,1)="File" and (0,2)="Load".
        Dim Linea As String
        Dim I As Byte
        Dim J As Byte
        Dim LingueFile As Byte
        I = 0
        LingueFile = FreeFile()
        FileOpen(LingueFile, nome, OpenMode.Input)
        While Not EOF(LingueFile)
            Linea = LineInput(LingueFile)
            If Mid(Linea, 1, 3) = "&&&" Then
                J = 0
                ' Trim removes the blanks between the marker and the title, and around every other
                ' line.
                MessaggiLingue.Matrice(I, J) = Trim(Linea.Substring(3))
                I = I + 1
                J = 1
            Else
                MessaggiLingue.Matrice(I - 1, J) = Trim(Linea)
                J = J + 1
            End If
        End While
        FileClose(LingueFile)
    End Sub
    Sub InitMenu()
        ' Row 0, columns 1 to 79, holds the menu captions in this fixed order; column 0 is not
        ' used here. The Connect caption follows Connect, which keeps the caption test in the
        ' Connect handler in step with the real state.
        mnuFile.Text = MessaggiLingue.Matrice(0, 1)
        smnuLoad.Text = MessaggiLingue.Matrice(0, 2)
        smnuSave.Text = MessaggiLingue.Matrice(0, 3)
        If Connect = True Then
            smnuConnect.Text = MessaggiLingue.Matrice(0, 4)
        Else
            smnuConnect.Text = MessaggiLingue.Matrice(0, 5)
        End If
        smnuWriteBoard.Text = MessaggiLingue.Matrice(0, 6)
        smnuExit.Text = MessaggiLingue.Matrice(0, 7)
        mnuConfigurazione.Text = MessaggiLingue.Matrice(0, 8)
        smnuConfMacchina.Text = MessaggiLingue.Matrice(0, 9)
        ssmnuGenerale.Text = MessaggiLingue.Matrice(0, 10)
        ssmnuGruppoCialde.Text = MessaggiLingue.Matrice(0, 11)
        ssmnuSlave1.Text = MessaggiLingue.Matrice(0, 12)
        ssmnuSlave2.Text = MessaggiLingue.Matrice(0, 13)
        ssmnuSlave3.Text = MessaggiLingue.Matrice(0, 14)
        smnuMenuRidotto.Text = MessaggiLingue.Matrice(0, 15)
        mnuOpzioni.Text = MessaggiLingue.Matrice(0, 16)
        smnuOpzioni.Text = MessaggiLingue.Matrice(0, 17)
        smnuDecontatori.Text = MessaggiLingue.Matrice(0, 18)
        smnuPassword.Text = MessaggiLingue.Matrice(0, 19)
        smnuMessaggiCustom.Text = MessaggiLingue.Matrice(0, 20)
        smnuAzionePreventiva.Text = MessaggiLingue.Matrice(0, 21)
        mnuTempi.Text = MessaggiLingue.Matrice(0, 22)
        smnuTempiSoglie.Text = MessaggiLingue.Matrice(0, 23)
        smnuExtraTempiSpirale.Text = MessaggiLingue.Matrice(0, 24)
        ssmnuET2.Text = MessaggiLingue.Matrice(0, 25)
        ssmnuET3.Text = MessaggiLingue.Matrice(0, 26)
        mnuTemperatura.Text = MessaggiLingue.Matrice(0, 27)
        smnuSet.Text = MessaggiLingue.Matrice(0, 28)
        smnuGrafico.Text = MessaggiLingue.Matrice(0, 29)
        mnuDosi.Text = MessaggiLingue.Matrice(0, 30)
        smnuDosi.Text = MessaggiLingue.Matrice(0, 31)
        smnuPreselezioni.Text = MessaggiLingue.Matrice(0, 32)
        mnuPagamento.Text = MessaggiLingue.Matrice(0, 33)
        smnuSistemiPagamento.Text = MessaggiLingue.Matrice(0, 34)
        smnuMoneteBanconote.Text = MessaggiLingue.Matrice(0, 35)
        mnuVending.Text = MessaggiLingue.Matrice(0, 36)
        smnuPromozioni.Text = MessaggiLingue.Matrice(0, 37)
        smnuPrezzi.Text = MessaggiLingue.Matrice(0, 38)
        ssmnuImpostaPrezzi.Text = MessaggiLingue.Matrice(0, 39)
        ssmnuPrezziSelezioni.Text = MessaggiLingue.Matrice(0, 40)
        ssmnuPrezziSettori.Text = MessaggiLingue.Matrice(0, 41)
        sssmnuSlave2.Text = MessaggiLingue.Matrice(0, 42)
        sssmnuSlave3.Text = MessaggiLingue.Matrice(0, 43)
        ssmnuPrezziBricco.Text = MessaggiLingue.Matrice(0, 44)
        ssmnuPrezziPreselezioni.Text = MessaggiLingue.Matrice(0, 45)
        smnuSconti.Text = MessaggiLingue.Matrice(0, 46)
        ssmnuImpostaSconti.Text = MessaggiLingue.Matrice(0, 47)
        ssmnuScontiChiave.Text = MessaggiLingue.Matrice(0, 48)
        ssmnuScontiPreselezioni.Text = MessaggiLingue.Matrice(0, 49)
        smnuDatiVendita.Text = MessaggiLingue.Matrice(0, 50)
        smnuTotali.Text = MessaggiLingue.Matrice(0, 51)
        smnuBattute.Text = MessaggiLingue.Matrice(0, 52)
        ssmnuBattuteS1.Text = MessaggiLingue.Matrice(0, 53)
        ssmnuBattuteS2.Text = MessaggiLingue.Matrice(0, 54)
        ssmnuBattuteS3.Text = MessaggiLingue.Matrice(0, 55)
        smnuGratis.Text = MessaggiLingue.Matrice(0, 56)
        ssmnuGratisS1.Text = MessaggiLingue.Matrice(0, 57)
        ssmnuGratisS2.Text = MessaggiLingue.Matrice(0, 58)
        ssmnuGratisS3.Text = MessaggiLingue.Matrice(0, 59)
        smnuBricco.Text = MessaggiLingue.Matrice(0, 60)
        smnuProva.Text = MessaggiLingue.Matrice(0, 61)
        ssmnuProvaS1.Text = MessaggiLingue.Matrice(0, 62)
        ssmnuProvaS2.Text = MessaggiLingue.Matrice(0, 63)
        ssmnuProvaS3.Text = MessaggiLingue.Matrice(0, 64)
        smnuAudit.Text = MessaggiLingue.Matrice(0, 65)
        mnuItemNumber.Text = MessaggiLingue.Matrice(0, 66)
        smnuItemNumberSlave1.Text = MessaggiLingue.Matrice(0, 67)
        smnuItemNumberSlave2.Text = MessaggiLingue.Matrice(0, 68)
        smnuItemNumberSlave3.Text = MessaggiLingue.Matrice(0, 69)
        mnuConnessioneRemota.Text = MessaggiLingue.Matrice(0, 70)
        smnuModemGSM.Text = MessaggiLingue.Matrice(0, 71)
        mnuOrologio.Text = MessaggiLingue.Matrice(0, 72)
        mnuLingue.Text = MessaggiLingue.Matrice(0, 73)
        mnuCOM.Text = MessaggiLingue.Matrice(0, 74)
        smnuCOM1.Text = MessaggiLingue.Matrice(0, 75)
        smnuCOM2.Text = MessaggiLingue.Matrice(0, 76)
        smnuCOM3.Text = MessaggiLingue.Matrice(0, 77)
        smnuCOM4.Text = MessaggiLingue.Matrice(0, 78)
        smnuUSB.Text = MessaggiLingue.Matrice(0, 79)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One-shot: the timer turns itself off and applies the captions once, after the Load
        ' handler has finished.
        Timer1.Enabled = False
        InitMenu()
    End Sub
    Private Sub smnuGrafico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuGrafico.Click
        ' The graph form sits under the temperature menu, next to FrmTemperatura.
        frmGrafico.MdiParent = Me
        frmGrafico.Show()
    End Sub
    Private Sub ssmnuGruppoCialde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssmnuGruppoCialde.Click
        frmGruppoCialde.MdiParent = Me
        frmGruppoCialde.Show()
    End Sub
    Private Sub smnuMenuRidotto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuMenuRidotto.Click
        'Menu Ridotto
        frmMenuRidotto.MdiParent = Me
        frmMenuRidotto.Show()
    End Sub
    Private Sub InOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InOutToolStripMenuItem.Click
        ' This item's caption is not set by InitMenu, so it keeps its designer text in every
        ' language.
        frmInOut.MdiParent = Me
        frmInOut.Show()
    End Sub
End Class
