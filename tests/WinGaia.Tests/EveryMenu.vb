Imports Board
Imports System.Linq

''' <summary>
''' Every menu item that opens a form opens it without an error, each form then closed: offline
''' after File > New and connected to the board stand-in (with the slave flag, so the Vega items
''' are on).
''' </summary>
<Collection("Gaia")>
Public Class EveryMenu
    Private Shared Function Leaves(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        Dim l As New List(Of ToolStripMenuItem)
        For Each it In items.OfType(Of ToolStripMenuItem)()
            If it.DropDownItems.Count = 0 Then l.Add(it) Else l.AddRange(Leaves(it.DropDownItems))
        Next
        Return l
    End Function

    ' Clicks every enabled menu item but the skipped ones and closes what each opens; returns the
    ' items that opened no form or failed.
    Private Shared Function OpenEvery(ByVal skip As String()) As List(Of String)
        Dim m = Main
        Dim failed As New List(Of String)
        For Each top In m.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().ToList()
            If skip.Contains(top.Name) Then Continue For
            For Each it In Leaves(top.DropDownItems).Concat(If(top.DropDownItems.Count = 0, {top}, {})).ToList()
                If skip.Contains(it.Name) OrElse Not it.Enabled Then Continue For
                Dim before = Application.OpenForms.Cast(Of Form).ToList()
                Try
                    Dim seen = Dialogs(Sub()
                                           it.PerformClick()
                                           Pump(300)
                                       End Sub)
                    Dim opened = Application.OpenForms.Cast(Of Form).Where(Function(f) Not before.Contains(f)).ToList()
                    If opened.Count = 0 Then failed.Add(it.Name & ": no form" & String.Join(";", seen))
                    For Each f In opened
                        f.Close()
                    Next
                    Pump()
                Catch ex As Exception
                    failed.Add(it.Name & ": " & ex.GetType().Name & " " & ex.Message & " " & If(ex.InnerException IsNot Nothing, ex.InnerException.StackTrace.Split(ChrW(10)).FirstOrDefault(Function(l) l.Contains("WinGaia")), ""))
                End Try
            Next
        Next
        Return failed
    End Function

    <Fact>
    Public Sub EveryFormOpensOffline()
        Dim m = Main
        Costanti.slaveC = True
        NewFile()
        Pump()
        Forms.ForSelOffline.Close() : Pump()
        ' File, Lingua and COM items are jobs of their own; Grafico and Test need the board.
        Dim failed = OpenEvery({"mnuFile", "Lingua", "COM", "smnuGrafico", "MnuTest"})
        Assert.True(failed.Count = 0, String.Join(vbLf, failed))
    End Sub

    ' Connected to the board stand-in, with the menus MDIForm's activation turns on (sales data,
    ' Grafico, Test).
    <Fact>
    Public Sub EveryFormOpensConnected()
        Dim m = Main
        Dim b = BoardJobs.MakeBoard()
        b.Mem(&H50)(GetAddr(RAMA_SLAVE2)) = 1
        Using Line.Open(CurDir(), "COM7", b)
            BoardJobs.Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim failed = OpenEvery({"mnuFile", "Lingua", "COM"})
                Assert.True(failed.Count = 0, String.Join(vbLf, failed))
            Finally
                BoardJobs.Disconnect()
            End Try
        End Using
    End Sub
End Class
