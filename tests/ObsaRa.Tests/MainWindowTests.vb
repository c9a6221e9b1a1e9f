Imports System.IO
Imports Board
Imports ObsaRa

''' <summary>
''' The main window's jobs (start, File > Open / Save, Connect, Read board > file, Write
''' board, COM and Lingua), through MDIForm's menus, against the board stand-in on a pty.
''' </summary>
<Collection("ObsaRa")>
Public Class MainWindowTests
    ''' <summary>
    ''' Builds a new set of groups on each call, so a test can add a group without affecting the
    ''' others: group 0 holds ID 4 = 300 and ID 52 = 1, and group 3 holds ID 0 = 7 and ID 5 = 1234;
    ''' the tests check these values after reading them back.
    ''' </summary>
    Private Shared Function Gruppi() As Dictionary(Of Integer, Dictionary(Of Integer, Long))
        Return New Dictionary(Of Integer, Dictionary(Of Integer, Long)) From {
            {0, New Dictionary(Of Integer, Long) From {{4, 300}, {52, 1}}},
            {3, New Dictionary(Of Integer, Long) From {{0, 7}, {5, 1234}}}}
    End Function

    ''' <summary>
    ''' The same click handler that connects also drops the link, so it is called only while Connect
    ''' is set; each test then starts with no link, whatever the one before it left.
    ''' </summary>
    Private Shared Sub Disconnetti()
        If Costanti.Connect Then Finestra().ConnectToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsMenusDisabled()
        ' Finestra loads the main window only once per run, so this test sees the window in the
        ' state earlier tests left it.
        Dim w = Finestra()
        Disconnetti()
        Assert.True(w.Visible)
        Assert.StartsWith("WinFENNOTO2Cup", w.Text)
        Assert.Contains("Italiano", w.Lingua.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Contains("COM7", w.COM.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        ' Offline is shared across the collection, and a file opened offline enables Parametri, so
        ' the disabled state is only expected when the run is not offline.
        If Not Costanti.offline Then Assert.False(w.ParametriToolStripMenuItem.Enabled)
        Assert.True(w.OpenToolStripMenuItem.Enabled)
        Assert.NotNull(w.ToolStripStatusLabel1.Image)
    End Sub

    <Fact>
    Public Sub OpenLoadsACheckedFileOfflineAndRefusesABadChecksum()
        Dim w = Finestra()
        Disconnetti()
        ' Both files start from the same groups. Flipping every bit of byte 10 after completeCript
        ' leaves the bad one with a check that no longer matches.
        Dim buono = FilePrm("buono.prm", Gruppi())
        Dim cattivo = FilePrm("cattivo.prm", Gruppi())
        Dim b = File.ReadAllBytes(cattivo)
        b(10) = CByte(b(10) Xor &HFF)
        File.WriteAllBytes(cattivo, b)
        ' Zeroing this value first makes the asserts meaningful: the refused file must leave 0,
        ' and the good file must bring 1234.
        Costanti.ListVal(3, 5) = 0
        ' Risposte types the file name into the Open dialog and records each message box; Single
        ' demands exactly one message.
        Using r As New Risposte(cattivo)
            w.OpenToolStripMenuItem.PerformClick()
            Assert.Contains("Checksum Error", r.Messaggi.Single())
        End Using
        Assert.Equal(0, Costanti.ListVal(3, 5))
        Using r As New Risposte(buono)
            w.OpenToolStripMenuItem.PerformClick()
            Assert.Empty(r.Messaggi)
        End Using
        ' Loading a file needs no board: the program stays offline and still enables the parameter
        ' and touch menus.
        Assert.True(Costanti.offline)
        Assert.Equal(1234, Costanti.ListVal(3, 5))
        Assert.Equal(300, Costanti.ListVal(0, 4))
        Assert.EndsWith("buono.prm", w.Text)
        Assert.True(w.ParametriToolStripMenuItem.Enabled)
        Assert.True(w.TouchToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub SaveWritesTheValuesThatOpenReadsBack()
        Dim w = Finestra()
        Disconnetti()
        Dim dati = Gruppi()
        ' An empty group must still come through the save and reopen, which DimParGR(6) checks
        ' afterwards.
        dati(6) = New Dictionary(Of Integer, Long)        ' a group the file holds with no parameters
        Dim salvato = Path.Combine(Cartella, "salvato.prm")
        ' File names are handed out in dialog order: the first goes to Open, the second to Save.
        Using r As New Risposte(FilePrm("origine.prm", dati), salvato)
            w.OpenToolStripMenuItem.PerformClick()
            ' Changing one value in memory before saving proves that Save writes the current
            ' values, not the bytes of the file that was opened.
            Routine.writePar(3, 5, 4321)
            w.SaveToolStripMenuItem.PerformClick()
            Assert.Empty(r.Messaggi)
        End Using
        Assert.True(Routine.verifyCheck(salvato))
        ' The value is zeroed so that 4321 can only come from the saved file; ID 0 of group 3,
        ' never changed, must still read 7.
        Costanti.ListVal(3, 5) = 0
        Using r As New Risposte(salvato)
            w.OpenToolStripMenuItem.PerformClick()
            Assert.Empty(r.Messaggi)
        End Using
        Assert.Equal(4321, Costanti.ListVal(3, 5))
        Assert.Equal(7, Costanti.ListVal(3, 0))
        Assert.Equal(2, Costanti.DimParGR(6))
    End Sub

    ''' <summary>
    ''' A form opened from its menu item, and the Log, closed with their X: the program runs on, with
    ''' no fault from the closed windows as the mouse then moves over the main window.
    ''' </summary>
    <Fact>
    Public Sub AFormOpenedFromTheMenuClosesAndTheProgramRunsOn()
        Dim w = Finestra()
        Disconnetti()
        Using r As New Risposte(FilePrm("chiudi.prm", Gruppi()))
            w.OpenToolStripMenuItem.PerformClick()
        End Using
        ' A fault in a window's message, unhandled, ends the program: here it ends the test.
        Dim termina As Threading.ThreadExceptionEventHandler = Sub(s, e) Throw New InvalidOperationException("The program ends.", e.Exception)
        ' A fault raised while a window handles a message is rethrown out of DoEvents and fails
        ' the test. The Finally block removes the handler, so later tests keep the default
        ' behaviour.
        AddHandler Application.ThreadException, termina
        Try
            For Each nome In {"FrmTempi", "FrmLog"}
                ' Menu items are named after their form, except the log's item, which is
                ' LogToolStripMenuItem.
                Voce(If(nome = "FrmLog", "Log", nome) & "ToolStripMenuItem").PerformClick()
                ' The default instance from My.Forms is read by reflection; it is the same
                ' instance the menu opened.
                Dim f As Form = ObsaRa.My.MyProject.Forms.GetType().GetProperty(nome).GetValue(ObsaRa.My.MyProject.Forms, Nothing)
                Application.DoEvents()
                Assert.True(f.Visible, nome)
                f.Close()
                ' Each pass is one of 41 steps along the diagonal of the client area, from 0 to
                ' 40/40 of the width and height. Each step repaints and pumps messages, so any
                ' message still routed to the closed form runs here.
                For i = 0 To 40
                    Cursor.Position = w.PointToScreen(New Drawing.Point(i * w.ClientSize.Width \ 40, i * w.ClientSize.Height \ 40))
                    w.Refresh()
                    Application.DoEvents()
                Next
            Next
        Finally
            RemoveHandler Application.ThreadException, termina
            ' The click that opened the log checked its item; clicking again unchecks it for the
            ' tests that follow.
            If w.LogToolStripMenuItem.Checked Then w.LogToolStripMenuItem.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectSetsTheLinkUpAndWithNoPortOrNoBoardShowsTheError()
        Dim w = Finestra()
        Disconnetti()
        ' With no port chosen, Connect reports that no port is reachable.
        Costanti.Pcom = ""
        Using r As New Risposte()
            w.ConnectToolStripMenuItem.PerformClick()
            Assert.Contains("Nessuna porta accessibile", r.Messaggi)
        End Using
        Costanti.Pcom = "COM7"
        ' The port exists but nothing answers on it, so Connect says the board is not ready and
        ' leaves Connect unset.
        Using Line.Open(Cartella, "COM7")
            Using r As New Risposte()
                w.ConnectToolStripMenuItem.PerformClick()
                Assert.Contains("Board not ready!", r.Messaggi)
            End Using
            Assert.False(Costanti.Connect)
        End Using
        Dim board As New BoardStandIn("obsara")
        Dim obsa = board.Find(Of ObsaRaProtocol)()
        ' IDs 52 and 7 of group 0 are written into the board's parameter memory; connecting must
        ' read 99 back into ListVal(0, 7).
        Dim m = ObsaRaProtocol.Memoria(board, ObsaRaProtocol.ParamsKey)
        Valore(m, 0, 52) = 1
        Valore(m, 0, 7) = 99
        Using Line.Open(Cartella, "COM7", board)
            w.ConnectToolStripMenuItem.PerformClick()
            Try
                Assert.True(Costanti.Connect)
                Assert.False(Costanti.offline)
                Assert.Equal(64, Costanti.DimBuffer)
                Assert.True(Costanti.RTC)
                Assert.Equal(99, Costanti.ListVal(0, 7))
                Assert.True(w.ParametriToolStripMenuItem.Enabled AndAlso w.TouchToolStripMenuItem.Enabled AndAlso w.ReadBoardToolStripMenuItem.Enabled)
                ' Changes counts the protocol changes the board received; connecting must make
                ' exactly one.
                Assert.Equal(1, obsa.Changes)
            Finally
                ' Disconnecting in Finally leaves the link down even when an assert fails.
                Disconnetti()
            End Try
            ' The board reads the protocol change back from its own thread.
            BoardFormsTests.Attendi(Function() Not obsa.Active)
            Assert.False(obsa.Active)
        End Using
    End Sub

    <Fact>
    Public Sub ReadBoardWritesAFileOfTheBoardsImage()
        Dim w = Finestra()
        Disconnetti()
        Dim board As New BoardStandIn("obsara")
        ' The board's parameter memory is a two-byte-wide file stream without its 64-byte header.
        CaricaImmagine(board, New Dictionary(Of Integer, IEnumerable(Of Byte)) From {{ObsaRaProtocol.ParamsKey, Immagine(Gruppi(), 2).Skip(64)}})
        Dim letto = Path.Combine(Cartella, "letto.prm")
        Using Line.Open(Cartella, "COM7", board)
            w.ConnectToolStripMenuItem.PerformClick()
            Try
                Using r As New Risposte(letto)
                    w.ReadBoardToolStripMenuItem.PerformClick()
                    Assert.Contains("File successfully saved!", r.Messaggi)
                End Using
            Finally
                Disconnetti()
            End Try
        End Using
        Costanti.ListVal(3, 5) = 0
        ' Reopening the file read from the board must bring back 1234, so the file holds the
        ' board's groups.
        Using r As New Risposte(letto)
            w.OpenToolStripMenuItem.PerformClick()
            Assert.Empty(r.Messaggi)
        End Using
        Assert.Equal(1234, Costanti.ListVal(3, 5))
    End Sub

    ''' <summary>
    ''' Write board sends the open file's groups; the board, whose status (beta level 9 in byte 22)
    ''' lets groups 20 and up through, then holds them, group 22 with them.
    ''' </summary>
    <Fact>
    Public Sub WriteBoardSendsTheFileImageThatTheBoardThenHolds()
        Dim w = Finestra()
        Disconnetti()
        Dim board As New BoardStandIn("obsara")
        ' With no groups, Immagine gives only the 64-byte header, which serves as the board's
        ' status image.
        Dim stato = Immagine(New Dictionary(Of Integer, Dictionary(Of Integer, Long)), 0)
        stato(22) = 9 : stato(24) = 64
        CaricaImmagine(board, New Dictionary(Of Integer, IEnumerable(Of Byte)) From {{ObsaRaProtocol.StatusKey, stato}})
        Dim dati = Gruppi()
        ' Group 22 is added so the check covers a group at or above 20.
        dati(22) = New Dictionary(Of Integer, Long) From {{3, 77}}
        Using r As New Risposte(FilePrm("scrivi.prm", dati))
            w.OpenToolStripMenuItem.PerformClick()
        End Using
        Using Line.Open(Cartella, "COM7", board)
            Using r As New Risposte()
                w.WriteBoardToolStripMenuItem.PerformClick()
                Assert.DoesNotContain("Board not ready!", r.Messaggi)
            End Using
            Finestra().SerialPort1.Close()
        End Using
        Dim m = board.Mem(ObsaRaProtocol.ParamsKey)
        Assert.Equal(1234, Valore(m, 3, 5))
        Assert.Equal(300, Valore(m, 0, 4))
        Assert.Equal(77, Valore(m, 22, 3))
        ' The byte two past a group's start is its width, as Valore also uses it; the written
        ' group must keep the file's width of 2.
        Assert.Equal(2, m(ObsaRaProtocol.Trova(m, 3) + 2))
    End Sub

    <Fact>
    Public Sub ComAndLinguaMenusChooseThePortAndTheLanguage()
        Dim w = Finestra()
        ' COM7 is listed because the window's first Load ran while a COM7 line was open.
        Dim com7 = w.COM.DropDownItems.Cast(Of ToolStripMenuItem).First(Function(i) i.Text = "COM7")
        Costanti.Pcom = ""
        com7.PerformClick()
        Assert.Equal("COM7", Costanti.Pcom)
        Assert.True(com7.Checked)
        Dim ita = w.Lingua.DropDownItems.Cast(Of ToolStripMenuItem).First(Function(i) i.Text = "Italiano")
        ' The title is cleared so that only the language click can set it back.
        w.Text = ""
        ita.PerformClick()
        Assert.Equal("WinFENNOTO2Cup", w.Text)
        Assert.Equal("Open", w.OpenToolStripMenuItem.Text)
        ' The language is stored in ObsaRa.ini under the config folder that Finestra pointed
        ' XDG_CONFIG_HOME at; Single requires exactly one such file.
        Dim ini = Directory.GetFiles(Path.Combine(Cartella, "config"), "ObsaRa.ini", SearchOption.AllDirectories)
        Assert.Equal("Italiano", File.ReadAllText(ini.Single()))
    End Sub
End Class
