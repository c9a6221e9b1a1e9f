Imports System.IO
Imports Board
Imports ObsaRa

''' <summary>
''' The parameter, clock, alarm, technician and statistics forms against the board
''' stand-in on a pty, each opened from its menu item of the main window.
''' </summary>
<Collection("ObsaRa")>
Public Class BoardFormsTests
    ''' <summary>A board whose groups 0-29 hold IDs 0-99, g + 1 at ID 5 of group g, 0 elsewhere; touch enabled (group 0 ID 52 bit 0).</summary>
    Private Shared Function Scheda() As BoardStandIn
        Dim board As New BoardStandIn("obsara")
        CaricaImmagine(board, New Dictionary(Of Integer, IEnumerable(Of Byte)) From {{ObsaRaProtocol.ParamsKey,
            Enumerable.Range(0, 30).SelectMany(Function(g) Gruppo(g, 2, Enumerable.Range(0, 100).Select(Function(id) If(id = 5, g + 1L, If(g = 0 And id = 52, 1L, 0L))).ToArray()))}})
        Return board
    End Function

    ''' <summary>Opens a form from its menu item and pumps events until cond holds (at most 10 s).</summary>
    Friend Shared Function Apri(nome As String, Optional cond As Func(Of Form, Boolean) = Nothing) As Form
        Voce(nome & "ToolStripMenuItem").PerformClick()
        Dim f As Form = ObsaRa.My.MyProject.Forms.GetType().GetProperty(nome).GetValue(ObsaRa.My.MyProject.Forms, Nothing)
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < If(cond Is Nothing, 0, 10000) AndAlso Not If(cond Is Nothing, False, cond(f))
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return f
    End Function

    Friend Shared Sub Nascondi(f As Form)
        For Each campo In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(c) c.FieldType Is GetType(Timer))
            CType(campo.GetValue(f), Timer)?.Stop()
        Next
        f.Hide()
        Nascoste.Add(f)
    End Sub

    ''' <summary>Connects the main window to a board on COM7 and runs the job; disconnects after it.</summary>
    Private Shared Sub Connesso(board As BoardStandIn, job As Action)
        Dim w = Finestra()
        If Costanti.Connect Then w.ConnectToolStripMenuItem_Click(Nothing, Nothing)
        Using Line.Open(Cartella, "COM7", board)
            w.ConnectToolStripMenuItem.PerformClick()
            Assert.True(Costanti.Connect)
            Try
                job()
            Finally
                w.ConnectToolStripMenuItem_Click(Nothing, Nothing)
            End Try
        End Using
    End Sub

    Friend Shared Sub Attendi(cond As Func(Of Boolean), Optional ms As Integer = 5000)
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms AndAlso Not cond()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Each parameter form opens from its menu item, reads its groups from the board and writes nothing back.</summary>
    <Fact>
    Public Sub EveryParameterFormShowsItsGroupsFromTheBoard()
        Dim tabella = {"FrmConf 0 1 9", "FrmConfGrafica 0", "FrmConfFreddo 20", "FrmTastiProgrammazione 0", "FrmAzionePre 14",
            "FrmAssPS 13", "FrmAssPB 13", "FrmAssPSFA 22", "FrmAssPSFB 23", "FrmTempi 9 10", "FrmTemperature 11", "FrmOpzioni 8 9 10",
            "FrmSistemiPagamento 4 5", "FrmMoneteBanconote 6 4", "FrmPrezzi 7 4", "FrmSconti 7 4", "FrmScontiKey 7 4", "FrmPassword 2 3",
            "FrmTouch 12 7 22 23 4", "FrmMenuRidotto 27 28", "FrmSlaveFreddoA 20 22", "FrmSlaveFreddoB 21 23", "FrmTentativiCassetto 20 21"}
        Dim board = Scheda()
        Dim m = board.Mem(ObsaRaProtocol.ParamsKey), traccia As New StringWriter
        board.Trace = TextWriter.Synchronized(traccia)
        ' A write that the board refuses shows a message box: Risposte closes it.
        Using r As New Risposte()
            Connesso(board, Sub()
                                For Each riga In tabella
                                    Dim nome = riga.Split(" "c)(0)
                                    Dim gg = riga.Split(" "c).Skip(1).Select(AddressOf Integer.Parse).ToList()
                                    For Each g In gg
                                        Costanti.ListVal(g, 5) = -1
                                    Next
                                    Dim f = Apri(nome, Function(x) gg.All(Function(g) Costanti.ListVal(g, 5) <> -1))
                                    Nascondi(f)
                                    For Each g In gg
                                        Assert.True(Valore(m, g, 5) = Costanti.ListVal(g, 5), nome & " group " & g)
                                    Next
                                Next
                            End Sub)
        End Using
        ' None wrote back what it read (a write is F4 sub-command 3, from address 0).
        Dim ricevuti = String.Join(" ", traccia.ToString().Split(ControlChars.Lf).Where(Function(l) l.StartsWith("<")).Select(Function(l) l.Substring(1).Trim()))
        Assert.DoesNotContain("00 F4 03", ricevuti)
    End Sub

    ''' <summary>
    ''' An edit is written after the 300 ms pause (writeNumeric) and the board holds it; a write
    ''' of the number of decimals (group 4 ID 1) refreshes the open price form through refreshDati.
    ''' </summary>
    <Fact>
    Public Sub AnEditReachesTheBoardAndRefreshesTheOtherOpenForm()
        Dim board = Scheda()
        Dim m = board.Mem(ObsaRaProtocol.ParamsKey)
        Connesso(board, Sub()
                            Dim prezzi As FrmPrezzi = Apri("FrmPrezzi", Function(x) Costanti.ListVal(7, 5) = 8)
                            Dim sp As FrmSistemiPagamento = Apri("FrmSistemiPagamento", Function(x) Costanti.ListVal(5, 5) = 6)
                            Try
                                Attendi(Function() sp.FullCtr1.Enabled, 1000)
                                sp.FullCtr1.Value = 9
                                Assert.NotEqual(9, Valore(m, 4, 2))
                                Attendi(Function() Valore(m, 4, 2) = 9, 2000)
                                Assert.Equal(9, Valore(m, 4, 2))
                                Assert.Equal(9, Costanti.ListVal(4, 2))
                                Assert.Equal(0, prezzi.FullCtr1.DecimalPlaces)
                                sp.ComboBox2.SelectedIndex = 2
                                Assert.Equal(2, Valore(m, 4, 1))
                                Assert.Equal(2, prezzi.FullCtr1.DecimalPlaces)
                            Finally
                                Nascondi(prezzi)
                                Nascondi(sp)
                            End Try
                        End Sub)
    End Sub

    ''' <summary>FrmOrologio shows the board clock; "sync with PC" writes the PC's clock to it.</summary>
    <Fact>
    Public Sub ClockShowsAndSetsTheBoardClock()
        Dim board = Scheda()
        Dim obsa = board.Find(Of ObsaRaProtocol)()
        obsa.Clock = New Byte() {2, 30, 15, 10, 3, 14, 11, 25}
        Connesso(board, Sub()
                            Dim f As FrmOrologio = Apri("FrmOrologio", Function(x) CType(x, FrmOrologio).FullCtr5.Value = 2025)
                            Try
                                Assert.Equal(10, f.FullCtr1.Value)
                                Assert.Equal(15, f.FullCtr2.Value)
                                Assert.Equal(14, f.FullCtr3.Value)
                                Assert.Equal(11, f.FullCtr4.Value)
                                f.Button1.PerformClick()
                                Dim adesso = Now
                                Assert.Equal(adesso.Month, obsa.Clock(6))
                                Assert.Equal(adesso.Year Mod 2000, obsa.Clock(7))
                                Assert.Equal(adesso.Day, obsa.Clock(5))
                            Finally
                                Nascondi(f)
                            End Try
                        End Sub)
    End Sub

    ''' <summary>The board's alarm records from its image file (group 0C, the newest given by group 0D): two alarms.</summary>
    Private Shared Sub Allarmi(board As BoardStandIn)
        ' 0C: min, hour, day, month, year - 2000, alarm group, alarm index
        CaricaImmagine(board, New Dictionary(Of Integer, IEnumerable(Of Byte)) From {{ObsaRaProtocol.OutOfTableKey, Gruppo(&H1E, 1, 0).Concat(Gruppo(&HD, 1, 1)).Concat(
            Gruppo(&HC, 7, BitConverter.ToInt64({5, 9, 1, 2, 24, 3, 4, 0}, 0), BitConverter.ToInt64({45, 17, 28, 2, 24, 8, 2, 0}, 0)))}})
    End Sub

    ''' <summary>FrmAllarmi lists the board's alarms, newest first; its File > Save writes the .csv.</summary>
    <Fact>
    Public Sub AlarmHistoryIsReadAndSavedAsCsv()
        Dim board = Scheda()
        Allarmi(board)
        Dim csv = Path.Combine(Cartella, "allarmi.csv")
        Connesso(board, Sub()
                            Dim f As FrmAllarmi = Apri("FrmAllarmi", Function(x) CType(x, FrmAllarmi).DGV.Rows.Count = 2)
                            Try
                                Assert.Equal("28/02/2024", f.DGV.Item("Column2", 0).Value)
                                Assert.Equal("17:45", f.DGV.Item("Column3", 0).Value)
                                Assert.Equal("Allarme 8.2", f.DGV.Item("Column4", 0).Value)
                                Assert.Equal("Allarme 3.4", f.DGV.Item("Column4", 1).Value)
                                Using r As New Risposte(csv)
                                    f.FileToolStripMenuItem1.PerformClick()
                                End Using
                            Finally
                                Nascondi(f)
                            End Try
                        End Sub)
        Dim righe = File.ReadAllLines(csv)
        Assert.Equal("Nr.;Data;Ora;Descrizione;", righe(0))
        Assert.Contains("1;28/02/2024;17:45;Allarme 8.2;", righe)
        Assert.Contains("2;01/02/2024;09:05;Allarme 3.4;", righe)
    End Sub

    ''' <summary>FrmAllarmi on a board that keeps no alarm history: the read fails, and the form still closes.</summary>
    <Fact>
    Public Sub AlarmFormClosesAfterAFailedRead()
        Connesso(Scheda(), Sub()
                               Dim f As FrmAllarmi = Apri("FrmAllarmi", Function(x) Not CType(x, FrmAllarmi).Timer1.Enabled AndAlso Not ReadWrite.busy)
                               Assert.False(f.ToolStripSplitButton1.Enabled)
                               f.Close()
                               Application.DoEvents()
                               Try
                                   Assert.False(f.Visible, "FrmAllarmi stays open")
                               Finally
                                   If Not f.IsDisposed Then Nascondi(f)
                               End Try
                           End Sub)
    End Sub

    ''' <summary>
    ''' FrmTecnico: START and STOP of a test dispense, the two resets, the live status and the text
    ''' of the last alarm as the board reports them.
    ''' </summary>
    <Fact>
    Public Sub TechnicianCommandsAndStatusGoThroughTheBoard()
        Dim board = Scheda()
        Dim obsa = board.Find(Of ObsaRaProtocol)()
        Allarmi(board)
        obsa.TestCount = 41
        Connesso(board, Sub()
                            Dim f As FrmTecnico = Apri("FrmTecnico", Function(x) CType(x, FrmTecnico).Label7.Text = "41")
                            Try
                                Assert.Equal("START", f.Button1.Text)
                                f.Button1.PerformClick()
                                Assert.True(obsa.TestRunning)
                                Assert.Equal(CByte(f.FullCtr5.Value * 10), obsa.TecnicoCmd(3))
                                Attendi(Function() f.Button1.Text = "STOP")
                                Assert.Equal("42", f.Label7.Text)
                                f.Button1.PerformClick()
                                Assert.False(obsa.TestRunning)
                                f.Button3.PerformClick()
                                Assert.Equal(0, obsa.TestCount)
                                obsa.AlarmPointer = 1
                                Attendi(Function() f.Label10.Text = "Allarme 8.2")
                                Assert.Equal("Allarme 8.2", f.Label10.Text)
                                f.Button2.PerformClick()
                                Assert.Equal(0, obsa.AlarmPointer)
                            Finally
                                Nascondi(f)
                            End Try
                        End Sub)
    End Sub

    ''' <summary>The statistics forms show their counters from the board and read them again every 3 s.</summary>
    <Fact>
    Public Sub StatisticsFormsShowTheBoardsCounters()
        Dim board = Scheda()
        Dim tabella = {"FrmBattuteFreddoA 24 18", "FrmBattuteFreddoB 27 21", "FrmGratisFreddoA 25 19", "FrmGratisFreddoB 28 22", "FrmProvaFreddoA 26 20", "FrmProvaFreddoB 29 23"}
        CaricaImmagine(board, New Dictionary(Of Integer, IEnumerable(Of Byte)) From {{ObsaRaProtocol.OutOfTableKey,
            Enumerable.Range(18, 12).SelectMany(Function(g) Gruppo(g, 4, Enumerable.Range(0, 92).Select(Function(id) If(id = 0, 1000L + g, If(id = 88, 2000L + g, 0L))).ToArray()))}})
        Connesso(board, Sub()
                            Dim forms As New List(Of Form)
                            Try
                                For Each riga In tabella
                                    Dim p = riga.Split(" "c)
                                    Dim f = Apri(p(0), Function(x) x.Controls.Find("TextBox1", True)(0).Text = CStr(1000 + CInt(p(2))))
                                    forms.Add(f)
                                    ' ListPar1 (second group) starts with TextBox1, ListPar2 (first group) with TextBox138.
                                    Assert.Equal(CStr(1000 + CInt(p(2))), f.Controls.Find("TextBox1", True)(0).Text)
                                    Assert.Equal(CStr(1000 + CInt(p(1))), f.Controls.Find("TextBox138", True)(0).Text)
                                    Assert.Equal(CStr(2000 + CInt(p(1))), f.Controls.Find("TextBoxAC1", True)(0).Text)
                                    ' Only the first keeps reading, so its 3 s refresh has the line to itself.
                                    If forms.Count > 1 Then Nascondi(f)
                                Next
                                Valore(board.Mem(ObsaRaProtocol.OutOfTableKey), 24, 0) = 7
                                Attendi(Function() forms(0).Controls.Find("TextBox138", True)(0).Text = "7", 4500)
                                Assert.Equal("7", forms(0).Controls.Find("TextBox138", True)(0).Text)
                            Finally
                                If forms.Count > 0 Then Nascondi(forms(0))
                            End Try
                        End Sub)
    End Sub
End Class
