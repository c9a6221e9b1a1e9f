Imports System.IO
Imports WinCialde

''' <summary>Issue 8: WinCialde connected to the board stand-in on a pty (bus16: reads and writes of device &H50, the command the .inx rows give).</summary>
<Collection("WinCialde")>
Public Class BoardTests
    Private Shared Sub ClickConnect(ByVal f As MDIForm)
        f.GetType.GetMethod("ConnectToolStripMenuItem_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {f.smnuConnect, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ConnectReadsTheBoardAndAFormEditsItsMemory()
        Dim f = Start()
        CloseChildren()
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Dim stand As New Board.BoardStandIn("bus16")
        Dim m = stand.Mem(&H50)
        m(0) = 1                                          ' slave 1 answers present
        m(6) = 1 : m(8) = 18 : m(12) = &H4B : m(13) = 1   ' version 1, client 18, type 331
        m(Routine.GetAddr(6611)) = 42
        ' The licence check that sets the level is not in the program: the test sets it itself.
        CostantiCheck.Livello = 1
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4", stand)
                Variabili.Pcom = 4
                f.smnuConnect.Text = MessaggiLingue.Matrice(0, 5)
                ClickConnect(f)
                Pump(2500)
                Assert.Equal(331, Variabili.CSch)
                Assert.Equal(18, Variabili.CCli)
                Assert.True(Variabili.Connect, answer.All)
                Assert.True(f.mnuConfigurazione.Enabled)
                Assert.Equal(1, CInt(Variabili.Slave(1)))

                Dim gen = OpenForm(f.ssmnuGenerale, "FrmConfGen")
                Pump(2000)
                Assert.Equal("42", Ctl(gen, "TextBox1_0").Text)
                Ctl(gen, "HScrollBar1_0").Value = 60
                Pump(2000)
                Assert.Equal(CByte(60), m(Routine.GetAddr(6611)))
                gen.Close()
                ClickConnect(f)
                Pump(300)
                Assert.False(Variabili.Connect)
            End Using
        Finally
            answer.Stop()
            CostantiCheck.Livello = 0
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
        CostantiCheck.Livello = 1
        Dim answer As New ModalAnswerer(Nothing)
        Try
            Using Global.Board.Line.Open(folder, "COM4")
                Variabili.Pcom = 4
                f.smnuConnect.Text = MessaggiLingue.Matrice(0, 5)
                ClickConnect(f)
                Pump(500)
                Assert.Contains("Board Not Ready", answer.All)
                Assert.False(Variabili.Connect)
                Assert.Equal(MessaggiLingue.Matrice(0, 5), f.smnuConnect.Text)
            End Using
        Finally
            answer.Stop()
            CostantiCheck.Livello = 0
            Variabili.Connect = False
            CloseChildren()
        End Try
    End Sub
End Class
