Imports Board

''' <summary>
''' Vending > Dati Vendita (connected only): each sales-counter form, opened through its menu item,
''' shows the board stand-in's counters on both tabs (not resettable, then resettable).
''' </summary>
<Collection("Gaia")>
Public Class DatiVendita
    ' Menu item, form, first entry of each tab, entries a tab, decimals; the tabs' totals (Label3,
    ' Label4) where the form has them.
    Private Shared Sub Shows(ByVal b As BoardStandIn, ByVal item As String, ByVal f As Form, ByVal na As Integer, ByVal a As Integer, ByVal n As Integer, Optional ByVal punto As Integer = 0, Optional ByVal tna As Integer = 0, Optional ByVal ta As Integer = 0)
        Menu(item)
        If tna <> 0 Then
            Dim t1 = CStr(b.Mem(&H50)(GetAddr(tna))), t2 = CStr(b.Mem(&H50)(GetAddr(ta)))
            Assert.True(Until(Function() Ctl(f, "Label3").Text = t1 AndAlso Ctl(f, "Label4").Text = t2, 8000), f.Name & " totals")
        End If
        For Each t In {New With {.Box = "Label2_", .First = na}, New With {.Box = "Label6_", .First = a}}
            For i = 1 To n
                Dim want = CStr(b.Mem(&H50)(GetAddr(t.First + i - 1)) / 10 ^ punto)
                Dim l = Ctl(f, t.Box & i)
                Assert.True(Until(Function() l.Text = want, 8000), f.Name & " " & l.Name & ": " & l.Text & " <> " & want)
            Next
        Next
        f.Close() : Pump()
    End Sub

    Private Shared Function Counters(ByVal first As Integer, ByVal last As Integer) As BoardStandIn
        Dim b = BoardJobs.MakeBoard()
        For e = first To last
            b.Mem(&H50)(GetAddr(e)) = CByte((e * 7) Mod 251)
        Next
        Return b
    End Function

    Private Shared Sub Connected(ByVal b As BoardStandIn, ByVal job As Action)
        Using Line.Open(CurDir(), "COM7", b)
            BoardJobs.Connect()
            Try
                Assert.True(Costanti.Connect)
                job()
            Finally
                BoardJobs.Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CountersShowAsTheBoardHoldsThem()
        Dim m = Main
        Dim b = Counters(EPMA_BATTUTE_NA_S1, EPMA_BATTUTEBAN_A_S1 + 15)
        Connected(b, Sub()
                         Shows(b, "ssmnuBattuteS1", Forms.frmBattuteCaldo, EPMA_BATTUTE_NA_S1, EPMA_BATTUTE_A_S1, 24)
                         Shows(b, "ToolStripMenuItem1", Forms.frmBattutePre, EPMA_BATTUTEPRE_NA_S1, EPMA_BATTUTEPRE_A_S1, 12)
                         Shows(b, "MoneteToolStripMenuItem", Forms.frmMonete, EPMA_BATTUTEMON_NA_S1, EPMA_BATTUTEMON_A_S1, 16)
                         Shows(b, "BanconoteToolStripMenuItem", Forms.frmBanconote, EPMA_BATTUTEBAN_NA_S1, EPMA_BATTUTEBAN_A_S1, 16)
                     End Sub)
    End Sub

    ' Gratis, Prova and Bricco scale their counters with the board's decimal point and show the
    ' tabs' totals as received.
    <Fact>
    Public Sub GratisProvaBriccoShowTheCountersWithTheDecimalPoint()
        Dim m = Main
        Dim b = Counters(EPMA_BATTUTEGRATIS_NA_S1, EPMA_BATTUTEBRICCO_A)
        b.Mem(&H50)(GetAddr(RAMA_PUNTO)) = 1
        Connected(b, Sub()
                         Shows(b, "ssmnuGratisS1", Forms.frmGratisCaldo, EPMA_BATTUTEGRATIS_NA_S1, EPMA_BATTUTEGRATIS_A_S1, 24, 1, EPMA_BATTUTEGRATIS_NA, EPMA_BATTUTEGRATIS_A)
                         Shows(b, "ssmnuProvaS1", Forms.frmProvaCaldo, EPMA_BATTUTEPROVA_NA_S1, EPMA_BATTUTEPROVA_A_S1, 24, 1, EPMA_BATTUTEPROVA_NA, EPMA_BATTUTEPROVA_A)
                         Shows(b, "smnuBricco", Forms.frmBricco, EPMA_BATTUTEBRICCO_NA_S1, EPMA_BATTUTEBRICCO_A_S1, 24, 1, EPMA_BATTUTEBRICCO_NA, EPMA_BATTUTEBRICCO_A)
                     End Sub)
    End Sub
End Class
