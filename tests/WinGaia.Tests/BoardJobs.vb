Imports Board
Imports System.Linq

''' <summary>
''' Board jobs (File > Connect and what runs connected), against the board stand-in on a pty: the
''' program's COM7 in its working folder is one end of the line, the stand-in answers on the other.
''' </summary>
<Collection("Gaia")>
Public Class BoardJobs
    ' The identity cells of W0506.inx (device 0x50, 0xFF00 + cell): 10 revision, 11 version,
    ' 12 customer, 13/14 board low/high, 18 copy revision.
    Public Shared Function MakeBoard(Optional ByVal customer As Byte = 18) As BoardStandIn
        Dim b As New BoardStandIn("gaia")
        Dim m = b.Mem(&H50)
        m(&HFF0A) = 0 : m(&HFF0B) = 0 : m(&HFF0C) = customer
        m(&HFF0D) = 506 And &HFF : m(&HFF0E) = 506 \ 256 : m(&HFF12) = 4
        Return b
    End Function

    Friend Shared Function Connect() As List(Of String)
        Costanti.Pcom = 7
        ' Connect shows FrmRead with the machine type; it closes itself after 2 s.
        Return Dialogs(Sub()
                           Menu("smnuConnect")
                           Until(Function() Not Application.OpenForms.OfType(Of FrmRead).Any())
                       End Sub, DialogResult.Cancel)
    End Function

    Friend Shared Sub Disconnect()
        If Costanti.Connect Then Menu("smnuConnect")
        Pump()
    End Sub

    <Fact>
    Public Sub ConnectChecksTheIdentityAndPolls()
        Dim m = Main
        Dim b = MakeBoard()
        Dim a = GetAddr(EPMA_TIPOMACCHINA)
        Using Line.Open(CurDir(), "COM7", b)
            Dim seen = Connect()
            Try
                Assert.Empty(seen)
                Assert.True(Costanti.Connect)
                Assert.Equal("Disconnect", m.smnuConnect.Text)
                Assert.Equal(506, Costanti.CSch)
                Assert.Equal(18, Costanti.CCli)
                ' The menus follow the board connected (FrmRead has closed).
                Assert.True(m.mnuDosi.Enabled)
                Assert.True(m.smnuDatiVendita.Enabled)
                Assert.True(m.MnuTest.Enabled)
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ConnectedCaldoShowsTheBoardsValueAndWritesAnEdit()
        Dim m = Main
        Dim b = MakeBoard()
        Dim a = GetAddr(EPMA_ES1NEV)
        b.Mem(&H50)(a) = 2
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.FrmConfCaldo
                Menu("ssmnuSlave1")
                Pump(1500)
                Assert.Equal("2", Ctl(f, "TextBox1_0").Text)
                CType(Ctl(f, "HScrollBar1_0"), HScrollBar).Value = 3
                Pump(1500)
                Assert.Equal(3, CInt(b.Mem(&H50)(a)))
                Assert.Equal(3, CInt(b.Mem(&H50)(GetAddr(RAMA_ES1NEV))))
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    ' Orologio, Item Number > Vega and Slave Vega, connected: each shows the board's value and an
    ' edit reaches the board's memory.
    <Fact>
    Public Sub ConnectedOrologioItemNumberAndSlaveVegaShowAndWrite()
        Dim m = Main
        Dim b = MakeBoard()
        Dim mem = b.Mem(&H50)
        mem(GetAddr(EPMA_ORAI1)) = 7
        mem(GetAddr(EPMA_IN_2 + 1)) = 12
        mem(GetAddr(EPMA_ASSSETT)) = 5
        mem(GetAddr(RAMA_SLAVE2)) = 1
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f As Form = Forms.FrmOrologio
                Menu("mnuOrologio")
                Assert.True(Until(Function() Ctl(f, "TextBox3_0").Text = "7"))
                CType(Ctl(f, "HScrollBar3_0"), HScrollBar).Value = 9
                Assert.True(Until(Function() mem(GetAddr(EPMA_ORAI1)) = 9))
                f.Close() : Pump()

                f = Forms.FrmItemNumberSpirali
                Menu("smnuItemNumberSlave2")
                Assert.True(Until(Function() Ctl(f, "TextBox2").Text = "12"))
                CType(Ctl(f, "HScrollBar2"), HScrollBar).Value = 20
                Assert.True(Until(Function() mem(GetAddr(EPMA_IN_2 + 1)) = 20))
                f.Close() : Pump()

                f = Forms.FrmConfFreddo
                Menu("ssmnuSlave2")
                Dim box = Ctl(f, "TextBox2")
                Assert.True(Until(Function() box.Text = "5"))
                box.Text = "9"
                Assert.True(Until(Function() box.Focus()))
                Ui.Run("xdotool", "key --window " & CStr(box.Handle.ToInt64()) & " Return")
                Pump()
                Assert.True(Until(Function() mem(GetAddr(EPMA_ASSSETT)) = 9))
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    ' Connect takes the machine type, the second slave and the slave board's code from the board:
    ' with a second slave of code 652 the Slave 2 menus and the rows the code keeps for 652 are on;
    ' with none they stay off.
    <Fact>
    Public Sub ConnectTakesTheMachineTypeAndTheSlavesFromTheBoard()
        Dim m = Main
        For Each code As Integer In {652, 0}
            Dim b = MakeBoard()
            Dim mem = b.Mem(&H50)
            mem(GetAddr(EPMA_TIPOMACCHINA)) = 4
            mem(GetAddr(RAMA_SLAVE1)) = 1
            mem(GetAddr(RAMA_SLAVE2)) = If(code = 0, 0, 1)
            mem(GetAddr(RAMA_CODSLAVE)) = code And &HFF : mem(GetAddr(RAMA_CODSLAVE) + 1) = code \ 256
            Using Line.Open(CurDir(), "COM7", b)
                Connect()
                Try
                    Assert.True(Costanti.Connect)
                    Assert.Equal(4, Costanti.TipoMacchina)
                    Assert.Equal(code = 652, m.ssmnuSlave2.Enabled)
                    Assert.Equal(code = 652, m.smnuItemNumberSlave2.Enabled)
                    Dim f As Form = Forms.FrmTempi
                    Menu("smnuTempiSoglie")
                    ' The form enables its tabs once its values are in.
                    Assert.True(Until(Function() Ctl(f, "TabControl1").Enabled, 10000))
                    Assert.Equal(code = 652, Ctl(f, "TextBox2_13").Enabled)
                    f.Close() : Pump()
                    f = Forms.FrmOpzioni
                    Menu("smnuOpzioni")
                    Assert.True(Until(Function() Ctl(f, "GroupBox2").Enabled, 10000))
                    Assert.Equal(code = 652, Ctl(f, "ENAV_3").Enabled)
                    f.Close() : Pump()
                Finally
                    Disconnect()
                End Try
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SaveWhileConnectedReadsTheBoardsImage()
        Dim m = Main
        Dim b = MakeBoard()
        For i = 0 To 4095 : b.Mem(&H50)(i) = CByte((i * 13 + 5) And &HFF) : Next
        Dim out = Path.Combine(Temp, "scheda.prm")
        Directory.CreateDirectory(Path.GetDirectoryName(out))
        File.Delete(out)
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim seen = WithFile("smnuSave", out, "SaveFileDialog1")
                Assert.Contains(seen, Function(s) s.Contains("Salvataggio avvenuto con successo"))
                Dim k = File.ReadAllBytes(out)
                Assert.Equal(8347, k.Length)
                For i = 32 To 4095
                    Assert.Equal(b.Mem(&H50)(i), k(2 * (76 + i - 32)))
                Next
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WriteBoardAfterLoadLeavesTheImageOnTheBoard()
        Dim m = Main
        Dim mem(4095) As Byte
        For i = 32 To 4095 : mem(i) = CByte((i * 3 + 1) And &HFF) : Next
        Dim src = Path.Combine(Temp, "scrivi.prm")
        Directory.CreateDirectory(Path.GetDirectoryName(src))
        File.WriteAllBytes(src, Prm.Make(mem))
        WithFile("smnuLoad", src, "OpenFileDialog1")
        Dim b = MakeBoard()
        Using Line.Open(CurDir(), "COM7", b)
            Costanti.Pcom = 7
            Dim seen = Dialogs(Sub()
                                   Menu("smnuWriteBoard")
                                   Pump(500)
                               End Sub)
            Try
                Assert.Contains(seen, Function(s) s.Contains("Writing successfull!"))
                Assert.True(m.Enabled)
                For i = 32 To 4095
                    Assert.Equal(mem(i), b.Mem(&H50)(i))
                Next
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    ' Write Board with no board on the chosen port: the port test fails, and the program is back
    ' offline with its window usable.
    <Fact>
    Public Sub WriteBoardWithNoPortLeavesTheWindowUsable()
        Dim m = Main
        NewFile()
        Pump()
        Costanti.Pcom = 98
        Try
            Dialogs(Sub()
                        Menu("smnuWriteBoard")
                        Pump(500)
                    End Sub)
            Assert.True(m.Enabled)
            Assert.False(Costanti.Connect)
        Finally
            m.Enabled = True
            Costanti.Connect = False
        End Try
    End Sub

    <Fact>
    Public Sub GraficoChartsThePolledTemperatures()
        Dim m = Main
        Dim b = MakeBoard()
        b.Mem(&H50)(GetAddr(TEM_SON)) = 85
        b.Mem(&H50)(GetAddr(TEM_SON2)) = 60
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.frmGrafico
                Menu("smnuGrafico")
                Pump(1500)
                ' Each tick of its 4 s timer adds a point per series.
                Dim chart = CType(Ctl(f, "Chart1"), System.Windows.Forms.DataVisualization.Charting.Chart)
                Assert.True(Until(Function() chart.Series("HOT1").Points.Count > 0, 6000))
                Assert.Equal(85.0, chart.Series("HOT1").Points(0).YValues(0))
                Assert.Equal(60.0, chart.Series("HOT2").Points(0).YValues(0))
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TotaliShowsTheBoardsCounters()
        Dim m = Main
        Dim b = MakeBoard()
        Dim a = GetAddr(EPMA_IMP_TOT)
        b.Mem(&H50)(a) = 1234 And &HFF : b.Mem(&H50)(a + 1) = 1234 \ 256
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.frmTotali
                Menu("smnuTotali")
                Pump(1500)
                Assert.Equal("1234", Ctl(f, "Label4_1").Text)
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AuditShowsTheBoardsCountersAndCancellaWritesItsCommand()
        Dim m = Main
        Dim b = MakeBoard()
        Dim a = GetAddr(3904)
        b.Mem(&H50)(a) = 4321 And &HFF : b.Mem(&H50)(a + 1) = 4321 \ 256
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.frmAudit
                Menu("smnuAudit")
                Assert.True(Until(Function() Ctl(f, "Label4_1").Text = "4321"), Ctl(f, "Label4_1").Text)
                f.Close() : Pump()
                ' Cancella > dati azzerabili: asked Yes, then command 7 in the command cell.
                Dim c = Forms.FrmCancella
                Menu("ToolStripMenuItem3")
                Pump()
                Dim seen = Dialogs(Sub()
                                       CType(Ctl(c, "Button1"), Button).PerformClick()
                                       Until(Function() b.Mem(&H50)(GetAddr(4035)) = 7)
                                   End Sub, DialogResult.Yes)
                Assert.Single(seen)
                Assert.Contains("Are you sure?", seen(0))
                Assert.Equal(7, CInt(b.Mem(&H50)(GetAddr(4035))))
                Assert.True(Until(Function() Ctl(c, "Label_Info").Text = "Done..."))
                c.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DosiTestButtonWritesTheDrinkAndCommand()
        Dim m = Main
        Dim b = MakeBoard()
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.FrmDosi
                Menu("smnuDosi")
                ' The test buttons open once the twelve preselection entries have come in (first
                ' drink chosen, board copy revision 4 or later).
                Dim prova = CType(Ctl(f, "Button26"), Button)
                Assert.True(Until(Function() prova.Enabled))
                prova.PerformClick()
                Assert.False(prova.Enabled)
                Assert.True(Until(Function() b.Mem(&H50)(GetAddr(4035)) = 2))
                Assert.Equal(1, CInt(b.Mem(&H50)(GetAddr(4034))))
                ' The board reports busy (4041 bit 1) and then done; the form polls 4041 until done
                ' and opens its test buttons again.
                Assert.True(Until(Function() prova.Enabled, 5000))
                Assert.Equal(0, b.Mem(&H50)(GetAddr(4041)) And 2)
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub InOutShowsTheInputsAndWritesAnOutput()
        Dim m = Main
        Dim b = MakeBoard()
        Dim mem = b.Mem(&H50)
        ' Inputs 3 and 22 on (32-bit word at 4867).
        Dim a = GetAddr(RAMA_IN_TEST)
        mem(a) = 8 : mem(a + 2) = &H40
        Using Line.Open(CurDir(), "COM7", b)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.FrmInOut
                Menu("MnuTest")
                Dim ig22 = CType(Ctl(f, "IG_22"), CheckBox)
                Assert.True(Until(Function() ig22.ImageIndex = 1))
                Assert.Equal(1, CType(Ctl(f, "IM_3"), CheckBox).ImageIndex)
                Assert.Equal(0, CType(Ctl(f, "IM_2"), CheckBox).ImageIndex)
                ' START TEST: the board enters its I/O test, and the button turns to STOP TEST.
                CType(Ctl(f, "Button1"), Button).PerformClick()
                Assert.True(Until(Function() Ctl(f, "Button1").Text = "STOP TEST"))
                ' Output 3 on: the output word (4869) reaches the board, whose outputs (4868) light
                ' the output's LED.
                Dim om3 = CType(Ctl(f, "OM_3"), CheckBox)
                om3.Checked = True
                Assert.True(Until(Function() mem(GetAddr(RAMA_OUT_TEST_W)) = 8))
                Assert.True(Until(Function() om3.ImageIndex = 1))
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    ' The code's own refusal of another customer's board or another board type ends the program
    ' (End), so each is tried in a run of its own: this test again, in a child runner told which
    ' board to meet (GAIA_CHILD); the child shows the message and ends before its test finishes.
    <Fact>
    Public Sub ConnectToAnotherBoardSaysNotCompatibleAndEnds()
        Dim child = Environment.GetEnvironmentVariable("GAIA_CHILD")
        If child Is Nothing Then
            For Each c In {"customer", "type"}
                Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -method WinGaia.Tests.BoardJobs.ConnectToAnotherBoardSaysNotCompatibleAndEnds -noshadow -parallel none", Environment.GetCommandLineArgs()(0), GetType(BoardJobs).Assembly.Location)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
                psi.EnvironmentVariables("GAIA_CHILD") = c
                Dim p = Process.Start(psi)
                Dim out = p.StandardOutput.ReadToEndAsync()
                If Not p.WaitForExit(60000) Then p.Kill()
                Assert.Contains(If(c = "customer", "|Board", "|Board Type") & vbLf & "Not Compatible", out.Result)
                Assert.DoesNotContain("Total:", out.Result)
            Next
            Return
        End If
        Dim m = Main
        Dim b = MakeBoard(If(child = "customer", CByte(17), CByte(18)))
        If child = "type" Then b.Mem(&H50)(&HFF0D) = 0
        Dim l = Line.Open(CurDir(), "COM7", b)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() l.Dispose()
        Echo = True
        Connect()
    End Sub

    <Fact>
    Public Sub ConnectWithoutABoardGivesTheCodesMessage()
        Dim m = Main
        Using Line.Open(CurDir(), "COM7")
            Dim seen = Connect()
            Try
                Assert.Contains(seen, Function(s) s.Contains("Board Not Ready"))
                Assert.False(Costanti.Connect)
            Finally
                Disconnect()
            End Try
        End Using
    End Sub
End Class
