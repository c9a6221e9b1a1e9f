Imports Board

''' <summary>
''' Vending > Prezzi and Sconti: FrmPrezzi's rows (FrmPrezziSel, FrmPrezziBricco, FrmSconti and
''' FrmScontiKey are its layout on other entries) show word values with the decimal point of entry
''' 3152, and a bar's edit goes back through WriteControl: to the board connected, to the image
''' offline.
''' </summary>
<Collection("Gaia")>
Public Class PrezziSconti
    Private Shared Function Word(ByVal m() As Byte, ByVal a As Integer) As Integer
        Return m(a) + 256 * m(a + 1)
    End Function

    <Fact>
    Public Sub ConnectedScontiShowsTheBoardsDiscountsAndWritesAnEdit()
        Dim m = Main
        Dim b = BoardJobs.MakeBoard()
        Dim mem = b.Mem(&H50)
        mem(GetAddr(RAMA_PUNTO)) = 2
        For i = 0 To 50
            Dim a = GetAddr(EPMA_SCONT1 + i)
            mem(a) = (100 + i) And &HFF : mem(a + 1) = (100 + i) \ 256
        Next
        mem(GetAddr(EPMA_SCONT1 + 50)) = 777 And &HFF : mem(GetAddr(EPMA_SCONT1 + 50) + 1) = 777 \ 256
        Using Line.Open(CurDir(), "COM7", b)
            BoardJobs.Connect()
            Try
                Assert.True(Costanti.Connect)
                Dim f = Forms.FrmSconti
                Menu("ssmnuImpostaSconti")
                ' The rows unlock once all 51 discounts have come.
                Assert.True(Until(Function() Ctl(f, "GroupBox1").Enabled, 15000))
                Assert.Equal("1.01", Ctl(f, "TextBox_2").Text)
                Assert.Equal("7.77", Ctl(f, "TextBox_51").Text)
                Assert.Equal("Sconto 2", Ctl(f, "Label2").Text)
                CType(Ctl(f, "HScrollBar_3"), HScrollBar).Value = 500 - 32768
                Assert.True(Until(Function() Word(mem, GetAddr(RAMA_SCONT1 + 2)) = 500 And Word(mem, GetAddr(EPMA_SCONT1 + 2)) = 500))
                f.Close() : Pump()
            Finally
                BoardJobs.Disconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub OfflinePrezziSelShowsAndWritesTheImage()
        Dim m = Main
        NewFile()
        Pump()
        Costanti.DatiEeprom(GetAddr(RAMA_PUNTO)) = 1
        Dim a = GetAddr(EPMA_PREZZOSEL + 1)
        Costanti.DatiEeprom(a) = 125 : Costanti.DatiEeprom(a + 1) = 0
        Dim f = Forms.FrmPrezziSel
        Menu("ssmnuPrezziSelezioni")
        Pump(400)
        Assert.Equal("12.5", Ctl(f, "TextBox_2").Text)
        Assert.True(Ctl(f, "GroupBox1").Enabled)
        Assert.False(Ctl(f, "HScrollBar_25").Visible)
        CType(Ctl(f, "HScrollBar_2"), HScrollBar).Value = 300 - 32768
        Assert.Equal(300, Word(Costanti.DatiEeprom, a))
        f.Close() : Pump()
    End Sub
End Class
