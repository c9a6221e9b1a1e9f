' Jobs 4-5 of 007 against the board stand-in (stubs/Board, protocol flash007) on a pty line COM7.
Public Class BoardJobTests

    Private Shared ReadOnly Data As Byte() = Enumerable.Range(0, 32).Select(Function(i) CByte(&H30 + i)).ToArray()

    ' A board with code 581 (&H245), HW rev 0, SW rev 0 (type bytes 12-13), customer code at 11.
    Private Shared Function NewBoard(ByVal customer As Byte) As BoardStandIn
        Dim b As New BoardStandIn("flash007")
        b.Mem(&H10)(11) = customer
        b.Mem(&H10)(12) = &H45
        b.Mem(&H10)(13) = &H2
        Return b
    End Function

    Private Shared Sub OnLine(ByVal folder As String, ByVal board As BoardStandIn, ByVal work As Action)
        Dim here = Directory.GetCurrentDirectory()
        Using Line.Open(folder, "COM7", board)
            Directory.SetCurrentDirectory(folder)
            Try
                work()
            Finally
                If MainForm().SerialPort1.IsOpen Then MainForm().SerialPort1.Close()
                Directory.SetCurrentDirectory(here)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ConnectChecksCustomerAndListsMatchingSlaves()
        Dim f = MainForm()
        Dim d = TempDir()
        Dim p = Path.Combine(d, "S10304B.mhx")
        File.WriteAllLines(p, {SRec(0, 0, Ascii("FW0304B")), SRec(2, &H100, Data), SRec(8, 0, {})})
        f.ApriFile(p)
        Dim board = NewBoard(5)
        Dim fl = board.Find(Of Flash007)()
        fl.Slaves.Add({&H30, &H11, 0, 0})   ' 304B
        fl.Slaves.Add({&H99, &H0, 0, 0})    ' 153A
        fl.Slaves.Add({&H30, &H11, 0, 7})   ' 304B, code 7
        OnLine(d, board,
            Sub()
                Using c As New DialogCloser
                    Assert.False(connetti(f.SerialPort1, False))
                    Assert.Contains("Wrong client code: Unauthorized operation!", c.Seen)
                End Using
                Assert.Equal(0, f.ListBox1.Items.Count)
                board.Mem(&H10)(11) = 18
                Assert.True(connetti(f.SerialPort1, False))
                Assert.Equal("COM7", f.SerialPort1.PortName)
                Assert.Equal({"Slave 1", "Slave 3 (7)"}, f.ListBox1.Items.Cast(Of String)().ToArray())
                Assert.Equal({1, 7}, SlaveOK.Cast(Of Object)().Select(Function(x) CInt(x)).ToArray())
            End Sub)
    End Sub

    ' A line with no board on it: connetti ends in the program's own message. (A byte sent 20 s on
    ' frees a read that waits for data, so the test ends either way.)
    <Fact>
    Public Sub ConnectWithNoBoardSaysSo()
        Dim f = MainForm()
        Dim d = TempDir()
        OnLine(d, Nothing,
            Sub()
                Dim wakeUp = Sub(s As Object)
                                 Using w As New FileStream(Path.Combine(d, "board-COM7"), FileMode.Open, FileAccess.Write)
                                     w.WriteByte(0)
                                 End Using
                             End Sub
                Using wake As New Threading.Timer(wakeUp, Nothing, 20000, -1), c As New DialogCloser
                    Dim sw = Stopwatch.StartNew()
                    Assert.False(connetti(f.SerialPort1, False))
                    Assert.InRange(sw.ElapsedMilliseconds, 0, 15000)
                    Assert.Equal({"No target connected: Board not ready or not compatible!"}, c.Seen)
                End Using
            End Sub)
    End Sub

    ' START: connect, then the BackgroundWorker's bootloader steps, until the button is START again.
    Private Shared Sub PressStart(ByVal f As MDIForm, ByVal folder As String, ByVal board As BoardStandIn)
        Dim ctx = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Try
            OnLine(folder, board,
                Sub()
                    f.Button1.PerformClick()
                    Dim sw = Stopwatch.StartNew()
                    Do While f.Button1.Text <> "START" AndAlso sw.ElapsedMilliseconds < 30000
                        Application.DoEvents()
                        Threading.Thread.Sleep(10)
                    Loop
                End Sub)
        Finally
            Threading.SynchronizationContext.SetSynchronizationContext(ctx)
        End Try
    End Sub

    <Fact>
    Public Sub StartProgramsTheImageIntoTheBoard()
        Dim f = MainForm()
        Dim d = TempDir()
        Dim p = Path.Combine(d, "P10581A.mhx")
        File.WriteAllLines(p, {SRec(0, 0, Ascii("FW0581A")), SRec(2, &H10100, Data), SRec(2, &H24000, Data.Take(16).ToArray()), SRec(8, 0, {})})
        f.ApriFile(p)
        Dim board = NewBoard(18)
        Dim fl = board.Find(Of Flash007)()
        fl.Pages(0, 1)(&H10) = 0       ' flashed earlier: erased by the new image
        PressStart(f, d, board)
        Assert.Equal("Programming OK", f.Label5.Text)
        Assert.Equal(100, f.ProgressBar1.Value)
        Assert.False(fl.Boot)
        Assert.Equal(Data, fl.Pages(0, 1).Skip(&H100).Take(32).ToArray())
        Assert.Equal(255, CInt(fl.Pages(0, 1)(&H10)))
        Assert.Equal(Data.Take(16).ToArray(), fl.Pages(0, 2).Skip(&H4000).Take(16).ToArray())
        Assert.Equal(255, CInt(fl.Pages(0, 2)(&H4010)))
    End Sub

    ' An image for a slave: START selects the first matching slave (by its code) and programs it.
    <Fact>
    Public Sub StartProgramsTheFirstMatchingSlave()
        Dim f = MainForm()
        Dim d = TempDir()
        Dim p = Path.Combine(d, "S10304B.mhx")
        File.WriteAllLines(p, {SRec(0, 0, Ascii("FW0304B")), SRec(2, &H100, Data), SRec(8, 0, {})})
        f.ApriFile(p)
        Dim board = NewBoard(18)
        Dim fl = board.Find(Of Flash007)()
        fl.Slaves.Add({&H99, &H0, 0, 0})    ' 153A
        fl.Slaves.Add({&H30, &H11, 0, 9})   ' 304B, code 9
        PressStart(f, d, board)
        Assert.Equal("Programming OK", f.Label5.Text)
        Assert.Equal(Data, fl.Pages(9, 0).Skip(&H100).Take(32).ToArray())
        Assert.False(fl.Flash.ContainsKey(0))
    End Sub

    ' A first S2 record with a bad checksum is taken only when the board on the line (GetCode, HW
    ' revision nibble left out) is the 0256/0267 board named by the file name from its third character;
    ' a blank 0267 board (0x10B) is connected only for a file named so from its fourth. The path is
    ' the one the File dialog gives here, with "/".
    <Fact>
    Public Sub BadChecksumImageIsTakenOnlyForTheBoardItNames()
        Dim f = MainForm()
        Dim d = TempDir()
        Dim rec = SRec(2, &H10100, Data)
        Dim lines = {SRec(0, 0, Ascii("FW0267A")), rec.Substring(0, rec.Length - 2) & "00", SRec(8, 0, {})}
        Dim p = Path.Combine(d, "P10267AB.mhx")
        File.WriteAllLines(p, lines)
        Dim board = NewBoard(18)
        board.Mem(&H10)(&HA) = 0       ' revision letter: 0267 with 0 is "AB"
        board.Mem(&H10)(&HC) = &HB
        board.Mem(&H10)(&HD) = &H11    ' HW revision 1, code high nibble 1: 0x10B = 267
        OnLine(d, board,
            Sub()
                Using c As New DialogCloser
                    Assert.True(OpenMHX(p))
                    Assert.Equal(&H30, CInt(FlashMem(1, &H100)))
                    board.Mem(&H10)(&HD) = &H1     ' HW revision 0: the blank 0x10B
                    Assert.True(connetti(f.SerialPort1, False))
                    board.Mem(&H10)(&HC) = &HC  ' 0268: another board
                    Assert.False(OpenMHX(p))
                    Assert.Equal({"Error: Not a valid file"}, c.Seen)
                End Using
            End Sub)
    End Sub
End Class
