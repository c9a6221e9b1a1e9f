Imports Board
Imports System.Linq

''' <summary>
''' Vending > Dati Vendita > Battute, Gratis and Prova > Vega, connected to the board stand-in:
''' each form shows the 70 sectors' counters of both parts (not resettable, resettable).
''' </summary>
<Collection("Gaia")>
Public Class Spirali
    <Fact>
    Public Sub SpiralFormsShowTheBoardsCountersOfBothParts()
        Dim m = Main
        Dim b = BoardJobs.MakeBoard()
        ' Per form: its menu item, the form, the first entry of each part.
        Dim jobs = {("ssmnuBattuteS2", CType(Forms.FrmBattureSpirali, Form), {EPMA_BATTUTE_NA_S2, EPMA_BATTUTE_A_S2}),
                    ("ssmnuGratisS2", CType(Forms.FrmGratisSpirali, Form), {EPMA_BATTUTEGRATIS_NA_S2, EPMA_BATTUTEGRATIS_A_S2}),
                    ("ssmnuProvaS2", CType(Forms.FrmProvaSpirali, Form), {EPMA_BATTUTEPROVA_NA_S2, EPMA_BATTUTEPROVA_A_S2})}
        ' Sectors 0, 9 and 69 and their boxes on each tab, laid out as ObsaRa's (selections 11, 10,
        ' 70). The poll loop takes about 60 ms an entry, in entry order: the resettable 69th would
        ' add 4 s a form, so that one is left out.
        Dim sectors = {0, 9, 69}
        Dim boxes = {{"TextBox1", "TextBox0", "TextBox60"}, {"TextBox138", "TextBox139", Nothing}}
        For k = 0 To 2
            For p = 0 To 1
                For i = 0 To 69
                    b.Mem(&H50)(GetAddr(jobs(k).Item3(p) + i)) = CByte(1 + (k * 2 + p) * 40 + i Mod 40)
                Next
            Next
        Next
        ' The Vega menus follow the board's second slave.
        b.Mem(&H50)(GetAddr(RAMA_SLAVE2)) = 1
        Using Line.Open(CurDir(), "COM7", b)
            BoardJobs.Connect()
            Try
                Assert.True(Costanti.Connect)
                For k = 0 To 2
                    Dim f = jobs(k).Item2
                    Menu(jobs(k).Item1)
                    Dim shown = Function() String.Join(",", From p In {0, 1} From s In {0, 1, 2} Where boxes(p, s) IsNot Nothing Select Ctl(f, boxes(p, s)).Text)
                    Dim want = String.Join(",", From p In {0, 1} From s In {0, 1, 2} Where boxes(p, s) IsNot Nothing Select 1 + (k * 2 + p) * 40 + sectors(s) Mod 40)
                    Assert.True(Until(Function() shown() = want, 15000), shown())
                    f.Close() : Pump()
                Next
            Finally
                BoardJobs.Disconnect()
            End Try
        End Using
    End Sub
End Class
