Imports System.Drawing
Imports System.IO
Imports WinCialde

''' <summary>WinCialde connected to the board stand-in on a pty (bus16: reads and writes of device &H50, the command the .inx rows give).</summary>
<Collection("WinCialde")>
Public Class BoardTests
    ''' <summary>
    ''' The same menu item connects and, once connected, disconnects: each test clicks it a second
    ''' time near the end so that the program is offline again, as the check after the Pump that
    ''' follows it shows.
    ''' </summary>
    Private Shared Sub ClickConnect(ByVal f As MDIForm)
        f.smnuConnect.PerformClick()
    End Sub

    <Fact>
    Public Sub ConnectReadsTheBoardAndAFormEditsItsMemory()
        ' Start shows the shared main window only once; CloseChildren then closes the child forms
        ' left by earlier tests, so that OpenForm finds the newly opened form by its name.
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand As New Board.BoardStandIn("bus16")
        Dim m = stand.Mem(&H50)
        m(0) = 1                                          ' slave 1 answers present
        ' Type is little-endian over bytes 12 and 13: &H4B + 256 * 1 = 75 + 256 = 331, the value
        ' CSch is checked against below.
        m(6) = 1 : m(8) = 18 : m(12) = &H4B : m(13) = 1   ' version 1, client 18, type 331
        ' Routine.GetAddr gives the byte address of a parameter number in this memory; the test
        ' reads 42 back from the general form's TextBox1_0.
        m(Routine.GetAddr(6611)) = 42
        ' Low byte first: &HD2 + 256 * 4 = 210 + 1024 = 1234.
        m(Routine.GetAddr(10501)) = &HD2 : m(Routine.GetAddr(10501) + 1) = 4   ' FrmPrezzi: price 1 = 1234
        m(Routine.GetAddr(10640)) = 77                    ' the table's last row: frmMenuRidotto's row 20
        ' Nothing as the file name means every modal window is simply closed; its texts are kept,
        ' so the Assert.True below can show them as its message if Connect fails.
        Dim answer As New ModalAnswerer(Nothing)
        Try
            ' Disposing the line ends the session even when an assert throws, and Finally also
            ' clears Connect and the children, so a failure here does not leave the next test
            ' connected.
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                ClickConnect(f)
                ' Pump keeps the message loop running, so the connect sequence and its timers
                ' advance while the test waits.
                Pump(2500)
                Assert.Equal(331, Variabili.CSch)
                Assert.Equal(18, Variabili.CCli)
                Assert.True(Variabili.Connect, answer.All)
                Assert.True(f.mnuConfigurazione.Enabled)
                Assert.Equal(1, CInt(Variabili.Slave(1)))

                Dim gen = OpenForm(f.ssmnuGenerale, "FrmConfGen")
                Pump(2000)
                Assert.Equal("42", Ctl(gen, "TextBox1_0").Text)
                ' Setting Value raises the scroll bar's change event; after the Pump the program
                ' has written 60 to the parameter's byte.
                Ctl(gen, "HScrollBar1_0").Value = 60
                Pump(2000)
                Assert.Equal(CByte(60), m(Routine.GetAddr(6611)))
                gen.Close()
                ' A plain form (FrmParametri) shows the board's value and writes its edit.
                Dim prezzi = OpenForm(f.ssmnuImpostaPrezzi, "FrmPrezzi")
                Pump(2000)
                Assert.Equal("1234", prezzi.Controls("TextBox0").Text)
                ' 2000 is &H07D0, so the board should get &HD0 and &H07, which the next check adds
                ' back as low + 256 * high.
                CType(prezzi.Controls("HScrollBar0"), HScrollBar).Value = 2000
                Pump(2000)
                Assert.Equal(2000, m(Routine.GetAddr(10501)) + 256 * m(Routine.GetAddr(10501) + 1))
                prezzi.Close()
                ' The poll loop reaches the table's last row, which is filled at index Addmax.
                Dim ridotto = OpenForm(f.smnuMenuRidotto, "frmMenuRidotto")
                Pump(2000)
                Assert.Equal("77", ridotto.Controls("TextBox19").Text)
                ridotto.Close()
                ClickConnect(f)
                Pump(300)
                Assert.False(Variabili.Connect)
            End Using
        Finally
            answer.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectWithNoBoardOnTheLineIsRefused()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4")
                Variabili.Pcom = 4
                ClickConnect(f)
                Pump(500)
                Assert.Contains("Board Not Ready", answer.All)
                Assert.False(Variabili.Connect)
                ' The connect item keeps the caption from entry (0, 5) of the language matrix,
                ' which shows the program did not switch to its connected state.
                Assert.Equal(MessaggiLingue.Matrice(0, 5), f.smnuConnect.Text)
            End Using
        Finally
            answer.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub

    ''' <summary>A board of client 18, type 331, version 1, slave 1 present, the rest of its EEPROM (device &H50) filled with a pattern.</summary>
    Private Shared Function PatternBoard() As Global.Board.BoardStandIn
        Dim stand As New Global.Board.BoardStandIn("bus16")
        Dim m = stand.Mem(&H50)
        ' The loop fills &H3281 bytes. Adding a \ 256 shifts the pattern on each 256-byte page: a
        ' * 7 alone repeats every 256 addresses, so a byte read from the wrong page would still
        ' match. For example a = &H101: 1799 + 1 = 1800, and 1800 And 255 = 8.
        For a = 0 To &H3280
            m(a) = CByte((a * 7 + a \ 256) And 255)
        Next
        ' Bytes 0 to 2 mark which slave units are present; only unit 1 is set here.
        m(0) = 1 : m(1) = 0 : m(2) = 0
        ' Version 1, revision 0 (W0331AB00.inx), client 18, type 331.
        m(6) = 1 : m(7) = 0 : m(8) = 18 : m(12) = &H4B : m(13) = 1
        Return stand
    End Function

    ''' <summary>The addresses File > Save reads: the 16-byte blocks and the single bytes after them.</summary>
    Private Shared Function SavedAddresses() As IEnumerable(Of Integer)
        ' Each range is start and count, and each count is the block bytes plus &HF single bytes:
        ' for example &H78F = &H780 + &HF, so addresses 0..&H77F in blocks and &H780..&H78E one by
        ' one.
        Return Enumerable.Range(0, &H78F).Concat(Enumerable.Range(&H9B0, &HCF)).Concat(Enumerable.Range(&HC00, &H2FF)).Concat(Enumerable.Range(&H1370, &H1F0F))
    End Function

    <Fact>
    Public Sub SaveWhileConnectedWritesTheBoardsMemory()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand = PatternBoard()
        Dim m = stand.Mem(&H50)
        Dim saved = Path.Combine(Temp, "wincialde-board.prm")
        ' Deleting the file first means the wait loop below can only end on the file this Save
        ' writes.
        File.Delete(saved)
        Dim answer As ModalAnswerer = Nothing
        Try
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                answer = New ModalAnswerer(Nothing)
                ClickConnect(f)
                Pump(2500)
                ' The answerer without a name is stopped before one with the file name starts; two
                ' running timers would both answer the save dialog.
                answer.Stop()
                Assert.True(Variabili.Connect, answer.All)
                answer = New ModalAnswerer(saved)
                f.smnuSave.PerformClick()
                Dim t = Environment.TickCount
                Do
                    Pump(200)
                Loop Until File.Exists(saved) OrElse Environment.TickCount - t > 30000
                ' The extra Pump gives the save time to finish after the file first appears.
                Pump(500)
                answer.Stop()
                Dim data = ReadPrm(saved)
                ' The .prm keeps the board's memory from logical offset 76 on (the layout WritePrm
                ' writes), so board address a is compared with data(76 + a).
                Dim wrong = SavedAddresses().Where(Function(a) data(76 + a) <> m(a)).ToList
                Assert.True(wrong.Count = 0, wrong.Count & " bytes differ, first at " & Hex(wrong.FirstOrDefault))
                ' A board that stops answering: Save shows the serial error and writes no file.
                File.Delete(saved)
                answer = New ModalAnswerer(saved)
                stand.Stop()
                f.smnuSave.PerformClick()
                Pump(4000)
                Assert.Contains("Board Not Ready", answer.All)
                Assert.False(File.Exists(saved))
                ClickConnect(f)
                Pump(300)
            End Using
        Finally
            answer?.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub

    <Fact>
    Public Sub WriteBoardAfterLoadWritesTheFileToTheBoard()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        ' 12928 bytes, the count WritePrm copies into the file from offset 76.
        Dim e(12927) As Byte
        For a = 0 To 12927
            e(a) = CByte((a * 13 + 5) And 255)
        Next
        ' The header bytes match PatternBoard's board, so the file fits it; all other bytes follow
        ' a different pattern, so a match below can only come from the file.
        e(0) = 1 : e(1) = 0 : e(2) = 0 : e(6) = 1 : e(7) = 0 : e(8) = 18 : e(12) = &H4B : e(13) = 1
        Dim p = Path.Combine(Temp, "wincialde-write.prm")
        WritePrm(p, e)
        Dim answer As New ModalAnswerer(p)
        Try
            ' A refused Connect leaves File > Load disabled (the program's own way): a start's state.
            f.smnuLoad.Enabled = True
            f.smnuLoad.PerformClick()
            Pump(1500)
            answer.Stop()
            Directory.SetCurrentDirectory(folder)
            Dim stand = PatternBoard()
            Dim m = stand.Mem(&H50)
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                answer = New ModalAnswerer(Nothing)
                ' Write Board is offered only after the load just made, which this check confirms.
                Assert.True(f.smnuWriteBoard.Enabled)
                f.smnuWriteBoard.PerformClick()
                Dim t = Environment.TickCount
                Do
                    Pump(200)
                Loop Until Application.OpenForms("FrmWriting") Is Nothing OrElse Environment.TickCount - t > 60000
                answer.Stop()
                ' The 16-byte blocks FrmWriting sends (0xDF): 0x0000-0x077F, 0x09B0-0x0A6F, 0x0C00-0x0EEF, 0x1370-0x326F.
                Dim blocks = Enumerable.Range(0, &H780).Concat(Enumerable.Range(&H9B0, &HC0)).Concat(Enumerable.Range(&HC00, &H2F0)).Concat(Enumerable.Range(&H1370, &H1F00))
                ' Only the 16-byte block ranges are compared, so single bytes past each block are
                ' not required to match.
                Dim wrong = blocks.Where(Function(a) m(a) <> e(a)).ToList
                Assert.True(wrong.Count = 0, wrong.Count & " bytes differ, first at " & Hex(wrong.FirstOrDefault))
                ClickConnect(f)
                Pump(300)
            End Using
        Finally
            answer.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub

    <Fact>
    Public Sub InOutAndGraficoShowTheBoardsValues()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand = PatternBoard()
        Dim m = stand.Mem(&H50)
        m(0) = 1 : m(1) = 1 : m(2) = 1                  ' units 1-3 present: the chart gets four channels
        m(Routine.GetAddr(10471)) = &HFE                ' input 0 active (0), input 1 not (1)
        ' 21 is the first value the chart's channel 0 should plot.
        m(Routine.GetAddr(10393)) = 21 : m(Routine.GetAddr(10394)) = 34
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                ClickConnect(f)
                Pump(2500)
                Assert.True(Variabili.Connect)

                Dim io = OpenForm(f.InOutToolStripMenuItem, "frmInOut")
                Pump(1500)
                ' Lime marks an active input: bit 0 of &HFE is clear, bit 1 is set.
                Assert.Equal(Color.Lime, CType(Ctl(io, "LabelLedX0"), Control).BackColor)
                Assert.NotEqual(Color.Lime, CType(Ctl(io, "LabelLedX1"), Control).BackColor)
                ' The outputs' captions come from the form's row of the language file.
                Assert.Equal("Motoriduttore 1", Ctl(io, "Label18").Text)
                io.Close()

                Dim chart = OpenForm(f.smnuGrafico, "frmGrafico")
                ' The long Pump lets the chart take its first sample from each channel.
                Pump(9000)
                Dim strip = Ctl(chart, "AxiStripChartX1")
                ' Channels is a private field of the chart control, so it is read by reflection;
                ' four channels follow from the three units marked present.
                Dim channels = CType(strip.GetType.GetField("Channels", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(strip), IList)
                Assert.Equal(4, channels.Count)
                ' Data maps sample index to value; key 0 is the first sample.
                Dim data = CType(channels(0).GetType.GetField("Data").GetValue(channels(0)), Dictionary(Of Integer, Double))
                Assert.Equal(21.0, data(0))
                chart.Close()
                ClickConnect(f)
                Pump(300)
            End Using
        Finally
            answer.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub
    <Fact>
    Public Sub InOutOutputButtonChangesTheOutputWord()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand = PatternBoard()
        Dim m = stand.Mem(&H50)
        m(Routine.GetAddr(10483)) = 1                   ' the board is in test: the outputs are enabled
        m(Routine.GetAddr(10477)) = 0                   ' output readback: all off
        m(Routine.GetAddr(10479)) = 4 : m(Routine.GetAddr(10479) + 1) = 0   ' output word: Out3 on
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                ClickConnect(f)
                Pump(2500)
                Assert.True(Variabili.Connect)
                Dim io = OpenForm(f.InOutToolStripMenuItem, "frmInOut")
                Pump(2000)
                ' The STOP TEST caption shows the form read the test byte as set.
                Assert.Equal("STOP TEST", Ctl(io, "Button1").Text)
                ' UserClick sends a real pointer click through X rather than PerformClick, so the
                ' button's mouse handlers run.
                UserClick(Ctl(io, "Out1"))
                Pump(1500)
                ' Out3's bit (4) stays on and Out1 adds bit 0 (1): 4 Or 1 = 5.
                Assert.Equal(CByte(5), m(Routine.GetAddr(10479)))
                io.Close()
                ClickConnect(f)
                Pump(300)
            End Using
        Finally
            answer.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub
    <Fact>
    Public Sub AuditAndTotaliShowTheBoardsCounters()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand = PatternBoard()
        Dim m = stand.Mem(&H50)
        m(Routine.GetAddr(50)) = 2                                                      ' two decimals
        ' &H1234 = 4660; with two decimals the form shows 4660 / 100 = 46.6.
        m(Routine.GetAddr(8833)) = &H34 : m(Routine.GetAddr(8833) + 1) = &H12           ' Audit: permanent amount 1 = 4660
        m(Routine.GetAddr(8840)) = 99 : m(Routine.GetAddr(8840) + 1) = 0                ' Audit: a plain count
        m(Routine.GetAddr(8687)) = &HD2 : m(Routine.GetAddr(8687) + 1) = 4              ' Totali: first amount = 1234
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                ClickConnect(f)
                Pump(2500)
                Assert.True(Variabili.Connect)
                Dim audit = OpenForm(f.smnuAudit, "frmAudit")
                Pump(2500)
                ' CStr formats both sides with the same culture, so the check holds whichever
                ' decimal separator is set.
                Assert.Equal(CStr(46.6), Ctl(audit, "Label4_1").Text)
                Assert.Equal("99", Ctl(audit, "Label4_8").Text)
                audit.Close()
                Dim tot = OpenForm(f.smnuTotali, "frmTotali")
                Pump(3000)
                ' 1234 with two decimals is shown as 12.34.
                Assert.Equal(CStr(12.34), Ctl(tot, "Label4_1").Text)
                tot.Close()
                ClickConnect(f)
                Pump(300)
            End Using
        Finally
            answer.Stop()
            Variabili.RPUNTO = 0                        ' the decimals Audit and Totali keep for every form
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub
    <Fact>
    Public Sub GsmWriteAllSendsEveryFieldToTheBoard()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand = PatternBoard()
        Dim m = stand.Mem(&H50)
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                ClickConnect(f)
                Pump(2500)
                Assert.True(Variabili.Connect)
                Dim gsm = OpenForm(f.smnuModemGSM, "frmGSM")
                Dim t = Environment.TickCount
                Do
                    Pump(200)
                Loop Until Ctl(gsm, "ToolStrip1").Enabled OrElse Environment.TickCount - t > 15000
                Assert.True(Ctl(gsm, "ToolStrip1").Enabled, "the 31 GSM values did not all arrive")
                Ctl(gsm, "TextBox1_1").Text = "apn.test"       ' 10200
                Ctl(gsm, "TextBox5_1").Text = "smtp.test"      ' 10191
                CType(Ctl(gsm, "ButtonWRITEALL"), ToolStripButton).PerformClick()
                Pump(4000)
                ' Each GSM text field is 16 ASCII bytes at its parameter's address; the trailing
                ' zero bytes are trimmed, so "apn.test" is its 8 bytes followed by 8 zeros.
                Dim field = Function(n As Integer) System.Text.Encoding.ASCII.GetString(m, Routine.GetAddr(n), 16).TrimEnd(Chr(0))
                Assert.Equal("apn.test", field(10200))
                Assert.Equal("smtp.test", field(10191))
                gsm.Close()
                ClickConnect(f)
                Pump(300)
            End Using
        Finally
            answer.Stop()
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub
End Class
