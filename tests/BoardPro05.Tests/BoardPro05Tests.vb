Imports System.IO

''' <summary>
''' The jobs of BoardPro05 (006) through its own window, Form2 (the default instance the modules
''' use), with the board stand-in on a pty linked as COM7 in a working folder of the test's own.
''' The test sets the level itself (Livello 1, not demo), as the start does for "/FA7".
''' </summary>
Public Class BoardPro05Tests
    Implements IDisposable

    Private Const Length As Integer = 200          ' 3 blocks of 64 and 8 bytes more; 4 write blocks of 48 and 8 more
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "bp05-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly OldDir As String = Environment.CurrentDirectory
    Private ReadOnly Ui As New Ui
    Private ReadOnly F As Form2 = BoardPro05.My.MyProject.Forms.Form2

    Public Sub New()
        Directory.CreateDirectory(Work)
        Environment.CurrentDirectory = Work
        Livello = 1
        Demo = False
        F.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        F.Hide()
        Ui.Dispose()
        Environment.CurrentDirectory = OldDir
        Directory.Delete(Work, True)
    End Sub

    ''' <summary>A board of type 256 (HW rev A, SW rev B) named "TEST BOARD", its data 0, 7, 14 ...</summary>
    Private Shared Function NewBoard() As BoardStandIn
        Dim b As New BoardStandIn("bus16", "cmd8")
        Dim m = b.Mem(Cmd8.Key)
        m(Cmd8.AddrANA + 2) = Length \ 256
        m(Cmd8.AddrANA + 3) = Length Mod 256
        m(Cmd8.AddrANA + 4) = &H1
        m(Cmd8.AddrANA + 5) = &H0
        m(Cmd8.AddrANA + 6) = 1
        For i = 7 To Cmd8.LenANA - 1
            m(Cmd8.AddrANA + i) = 100 + i
        Next
        m(Cmd8.AddrANA + 22) = 48
        Text.Encoding.ASCII.GetBytes("TEST BOARD").CopyTo(m, Cmd8.AddrMNE)
        For i = 0 To Length - 1
            m(Cmd8.AddrData + i) = (i * 7) And &HFF
        Next
        Return b
    End Function

    Private Function BoardData(b As BoardStandIn) As Byte()
        Return b.Mem(Cmd8.Key).Skip(Cmd8.AddrData).Take(Length).ToArray()
    End Function

    ''' <summary>Picks COM7 in the program's COM menu, as the user does.</summary>
    Private Sub PickCom7()
        F.mnuCOM.PerformClick()
        F.mnuCOM.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "COM7").PerformClick()
    End Sub

    Private Sub ReadBoard()
        PickCom7()
        F.ButtonRead.PerformClick()
    End Sub

    Private Sub Save(file As String)
        Ui.Answer(F.SaveFileDialog1, file)
        F.mnuSave.PerformClick()
    End Sub

    <Fact>
    Public Sub BoardToPcReadsIdentityNameAndBlocks()
        Using line = Board.Line.Open(Work, "COM7", NewBoard())
            ReadBoard()
            Assert.Equal({"Read OK"}, Ui.Messages)
            Assert.Equal("0256AB", F.Label3.Text)
            Assert.Equal("TEST BOARD", Text.Encoding.ASCII.GetString(NomeMNE).TrimEnd(Chr(0)))
            Assert.Equal(BoardData(line.Board), EepromDati)
            Assert.True(F.mnuSave.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesThePrmFile()
        Dim file = Path.Combine(Work, "board.prm")
        ' A larger old file at the target, put there once the dialog has taken the name (the Ui can't
        ' answer Mono's overwrite prompt: it is shown inside the Ui's own timer tick).
        Dim oldFile As ComponentModel.CancelEventHandler = Sub() IO.File.WriteAllBytes(file, New Byte(2999) {})
        AddHandler F.SaveFileDialog1.FileOk, oldFile
        Using line = Board.Line.Open(Work, "COM7", NewBoard())
            ReadBoard()
            Save(file)
        End Using
        RemoveHandler F.SaveFileDialog1.FileOk, oldFile
        Assert.Equal("File saved", Ui.Messages.Last())
        Dim bytes = IO.File.ReadAllBytes(file)
        Assert.Equal(Length * 2 + 152 + 3, bytes.Length)
        ' Every logical byte is followed by a filler: the type digits are fields 34-37, the data from 76.
        Assert.Equal("0256", Text.Encoding.ASCII.GetString({bytes(68), bytes(70), bytes(72), bytes(74)}))
        Assert.Equal(CByte(7), bytes(152 + 2))
        Dim sum = bytes.Take(bytes.Length - 3).Sum(Function(b) CInt(b)) And &HFFFF
        Assert.Equal(sum, bytes(bytes.Length - 3) + bytes(bytes.Length - 1) * 256)
    End Sub

    <Fact>
    Public Sub OpenReadsTheFileBackAndRefusesAChangedByte()
        Dim file = Path.Combine(Work, "board.prm"), changed = Path.Combine(Work, "changed.prm")
        Using line = Board.Line.Open(Work, "COM7", NewBoard())
            ReadBoard()
            Save(file)
            Dim bytes = IO.File.ReadAllBytes(file)
            bytes(160) = bytes(160) Xor &H1
            IO.File.WriteAllBytes(changed, bytes)
            Ui.Messages.Clear()
            EepromDati = Nothing
            Ui.Answer(F.OpenFileDialog1, file)
            F.mnuOpen.PerformClick()
            Assert.Empty(Ui.Messages)
            Assert.Equal("board.prm", F.Label4.Text)
            Assert.Equal(BoardData(line.Board), EepromDati)
            Assert.True(F.ButtonWrite.Enabled)

            Ui.Answer(F.OpenFileDialog1, changed)
            F.mnuOpen.PerformClick()
            Assert.Equal({"Checksum error"}, Ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub PcToBoardWritesTheFileDataIntoTheBoard()
        Dim file = Path.Combine(Work, "board.prm")
        Using line = Board.Line.Open(Work, "COM7", NewBoard())
            ReadBoard()
            Save(file)
            Ui.Answer(F.OpenFileDialog1, file)
            F.mnuOpen.PerformClick()
            Dim fileData = EepromDati.ToArray()
            Array.Clear(line.Board.Mem(Cmd8.Key), Cmd8.AddrData, Length)
            Ui.Messages.Clear()
            F.ButtonWrite.PerformClick()
            Assert.Equal({"Write OK"}, Ui.Messages)
            Assert.Equal(fileData, BoardData(line.Board))
        End Using
    End Sub

    <Fact>
    Public Sub LanguageRelabelsTheWindowAndComPicksThePort()
        Using line = Board.Line.Open(Work, "COM7")
            F.mnuLanguage.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Italiano").PerformClick()
            Assert.Equal("Apri", F.mnuOpen.Text)
            Assert.Equal("Scheda --> PC", F.ButtonRead.Text)
            F.mnuLanguage.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "English").PerformClick()
            Assert.Equal("Open", F.mnuOpen.Text)
            PickCom7()
            Assert.Equal("COM7", Pcom)
            Assert.Equal("COM7", F.SP.PortName)
            Assert.True(CType(F.mnuCOM.DropDownItems(0), ToolStripMenuItem).Checked)
            Assert.Equal({"Port=COM7", "Language=English"}, IO.File.ReadAllLines(Path.Combine(Path.GetDirectoryName(GetType(Form2).Assembly.Location), "BoardPro05.ini")))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutArgumentsItStartsInDemo()
        Dim exe = Path.Combine(Path.GetDirectoryName(GetType(Form2).Assembly.Location), "BoardPro05.exe")
        Assert.Equal("BoardPro05 - DEMO", Ui.StartedTitle(exe, "", "BoardPro05"))
        Assert.Equal("BoardPro05", Ui.StartedTitle(exe, "/FA7", "BoardPro05"))
    End Sub
End Class
