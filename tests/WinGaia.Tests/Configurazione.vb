Imports Board

''' <summary>
''' Configurazione's Generale, Menu Ridotto and Tecnico forms: each shows the values at
''' its entries and writes an edit back, offline into the image after File > New, connected to the
''' board stand-in.
''' </summary>
<Collection("Gaia")>
Public Class Configurazione
    Private Shared Function Open(ByVal item As String, ByVal f As Form, Optional ByVal ms As Integer = 400) As Form
        Menu(item)
        Pump(ms)
        Assert.True(f.Visible)
        Return f
    End Function

    <Fact>
    Public Sub GeneraleAndMenuRidottoShowAndWriteTheImageOffline()
        Dim m = Main
        NewFile()
        Pump()
        DatiEeprom(GetAddr(EPMA_TIPOMACCHINA)) = 4
        DatiEeprom(GetAddr(EPMA_NFIPOS1)) = 2
        DatiEeprom(GetAddr(EPMA_VELMOTORID + 1)) = 40
        DatiEeprom(GetAddr(EPMA_DOSIBEVANDA3)) = 1

        Dim g = Open("ssmnuGenerale", Forms.FrmConfGen)
        Assert.Equal(4, CType(Ctl(g, "ComboBox1"), ComboBox).SelectedIndex)
        Assert.Equal("40", Ctl(g, "TextBox1_1").Text)
        ' The speeds open once the values are in; motors past the canister count stay off.
        Assert.True(Ctl(g, "GroupBox7").Enabled)
        Assert.True(Ctl(g, "HScrollBar1_1").Enabled)
        Assert.False(Ctl(g, "HScrollBar1_2").Enabled)
        CType(Ctl(g, "HScrollBar1_1"), HScrollBar).Value = 55
        Assert.Equal(55, CInt(DatiEeprom(GetAddr(EPMA_VELMOTORID + 1))))
        ' Gaia FAP is item 10 and type 11, as in the machine-type choice of File > New.
        CType(Ctl(g, "ComboBox1"), ComboBox).SelectedIndex = 10
        Assert.Equal(11, CInt(DatiEeprom(GetAddr(EPMA_TIPOMACCHINA))))
        Assert.Equal(11, TipoMacchina)
        g.Close() : Pump()

        Dim r = Open("smnuMenuRidotto", Forms.frmMenuRidotto, 800)
        Assert.True(Ctl(r, "TabControl1").Enabled)
        ' A box is checked when its entry's bit 0 is clear.
        Assert.False(CType(Ctl(r, "CheckBox110"), CheckBox).Checked)
        Assert.True(CType(Ctl(r, "CheckBox164"), CheckBox).Checked)
        CType(Ctl(r, "CheckBox164"), CheckBox).Checked = False
        Assert.Equal(1, CInt(DatiEeprom(GetAddr(EPMA_PRESELEZIONI12))))
        r.Close() : Pump()
    End Sub

    <Fact>
    Public Sub TecnicoShowsAndWritesTheBoardsPasswords()
        Dim m = Main
        Dim b = BoardJobs.MakeBoard()
        b.Mem(&H50)(GetAddr(EPMA_ABPASSW)) = 1
        b.Mem(&H50)(GetAddr(EPMA_PASSWORD + 2)) = 77
        Using Line.Open(CurDir(), "COM7", b)
            ' The Tecnico menu is there for level 5, once the board is connected.
            CostantiCheck.Livello = 5
            BoardJobs.Connect()
            Try
                Assert.True(Costanti.Connect)
                Assert.True(m.TecnicoToolStripMenuItem.Available)
                Dim f = Open("TecnicoToolStripMenuItem", Forms.FrmTecnico)
                Assert.True(Until(Function() Ctl(f, "GroupBox1").Enabled))
                Assert.Equal(1D, CType(Ctl(f, "NumericUpDown1"), NumericUpDown).Value)
                Assert.Equal(77D, CType(Ctl(f, "NumericUpDown4"), NumericUpDown).Value)
                CType(Ctl(f, "NumericUpDown4"), NumericUpDown).Value = 123
                Assert.True(Until(Function() b.Mem(&H50)(GetAddr(RAMA_PASSWORD + 2)) = 123))
                Assert.Equal(123, CInt(b.Mem(&H50)(GetAddr(EPMA_PASSWORD + 2))))
                f.Close() : Pump()
            Finally
                CostantiCheck.Livello = 9
                BoardJobs.Disconnect()
            End Try
        End Using
    End Sub
End Class
