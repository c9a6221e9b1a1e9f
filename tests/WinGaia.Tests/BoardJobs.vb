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
        ' FrmSeriale makes its window 0 x 0; Mono's own frame drawing fails on a window that
        ' small (GDI+ GenericError in CPDrawBorder3D), so the test shows it without a frame.
        Forms.FrmSeriale.FormBorderStyle = FormBorderStyle.None
        Return Dialogs(Sub()
                           Menu("smnuConnect")
                           Pump(1500)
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
            Child(Forms.FrmRead)
            Dim seen = Connect()
            Try
                Assert.Empty(seen)
                Assert.True(Costanti.Connect)
                Assert.Equal("Disconnect", m.smnuConnect.Text)
                Assert.Equal(506, Costanti.CSch)
                Assert.Equal(18, Costanti.CCli)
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
            Child(Forms.FrmRead)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.FrmConfCaldo
                Child(f)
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

    <Fact>
    Public Sub SaveWhileConnectedReadsTheBoardsImage()
        Dim m = Main
        Dim b = MakeBoard()
        For i = 0 To 4095 : b.Mem(&H50)(i) = CByte((i * 13 + 5) And &HFF) : Next
        Dim out = Path.Combine(Temp, "scheda.prm")
        Directory.CreateDirectory(Path.GetDirectoryName(out))
        File.Delete(out)
        Using Line.Open(CurDir(), "COM7", b)
            Child(Forms.FrmRead)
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
            Forms.FrmSeriale.FormBorderStyle = FormBorderStyle.None
            Dim seen = Dialogs(Sub()
                                   Menu("smnuWriteBoard")
                                   Pump(500)
                               End Sub)
            Try
                Assert.Contains(seen, Function(s) s.Contains("Writing successfull!"))
                For i = 32 To 4095
                    Assert.Equal(mem(i), b.Mem(&H50)(i))
                Next
            Finally
                Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GraficoChartsThePolledTemperatures()
        Dim m = Main
        Dim b = MakeBoard()
        b.Mem(&H50)(GetAddr(TEM_SON)) = 85
        b.Mem(&H50)(GetAddr(TEM_SON2)) = 60
        Using Line.Open(CurDir(), "COM7", b)
            Child(Forms.FrmRead)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.frmGrafico
                m.smnuGrafico.Enabled = True
                Menu("smnuGrafico")
                Pump(1500)
                ' One tick of its 4 s timer adds a point per series.
                f.GetType().GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                Dim chart = CType(Ctl(f, "Chart1"), System.Windows.Forms.DataVisualization.Charting.Chart)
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
            Child(Forms.FrmRead)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.frmTotali
                Child(f)
                m.smnuDatiVendita.Enabled = True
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
            Child(Forms.FrmRead)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.frmAudit
                Child(f)
                m.smnuDatiVendita.Enabled = True
                Menu("smnuAudit")
                Assert.True(Until(Function() Ctl(f, "Label4_1").Text = "4321"), Ctl(f, "Label4_1").Text)
                f.Close() : Pump()
                ' Cancella > dati azzerabili: asked Yes, then command 7 in the command cell.
                Dim c = Forms.FrmCancella
                Child(c)
                Menu("ToolStripMenuItem3")
                Pump()
                Dim seen = Dialogs(Sub()
                                       CType(Ctl(c, "Button1"), Button).PerformClick()
                                       Until(Function() b.Mem(&H50)(GetAddr(4035)) = 7)
                                   End Sub, DialogResult.Yes)
                Assert.Single(seen)
                Assert.Equal(7, CInt(b.Mem(&H50)(GetAddr(4035))))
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
            Child(Forms.FrmRead)
            Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.FrmDosi
                Child(f)
                Menu("smnuDosi")
                ' The test buttons open once the twelve preselection entries have come in (first
                ' drink chosen, board copy revision 4 or later).
                Dim prova = CType(Ctl(f, "Button26"), Button)
                Assert.True(Until(Function() prova.Enabled))
                prova.PerformClick()
                Assert.False(prova.Enabled)
                Assert.True(Until(Function() b.Mem(&H50)(GetAddr(4035)) = 2))
                Assert.Equal(1, CInt(b.Mem(&H50)(GetAddr(4034))))
                ' The board now reports busy (4041 bit 1), which the form asked for once.
                Assert.Equal(2, b.Mem(&H50)(GetAddr(4041)) And 2)
                f.Close() : Pump()
            Finally
                Disconnect()
            End Try
        End Using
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
