''' <summary>
''' Offline forms after File > New: each shows the value the image holds at its entry's address
''' (through Ondat/SendDato and its own Slabel handler), and an edit of its control goes back into
''' the image (WriteControl).
''' </summary>
<Collection("Gaia")>
Public Class OfflineForms
    Public Sub New()
        Dim m = Main
        NewFile()
        Pump()
    End Sub

    ''' <summary>
    ''' Writes the low byte of value at the entry's address and, for a word, the high byte at the
    ''' next address. For example, 33018 (32768 + 250) stores 250, then 128.
    ''' </summary>
    Private Shared Sub Poke(ByVal entry As Integer, ByVal value As Integer, Optional ByVal word As Boolean = False)
        Dim a = GetAddr(entry)
        Costanti.DatiEeprom(a) = value And &HFF
        If word Then Costanti.DatiEeprom(a + 1) = value \ 256
    End Sub

    ''' <summary>
    ''' Reads back in the same low-then-high order as Poke, so bytes 250 and 128 give 250 + 256 *
    ''' 128 = 33018. Without word, only the single byte is read.
    ''' </summary>
    Private Shared Function Peek(ByVal entry As Integer, Optional ByVal word As Boolean = False) As Integer
        Dim a = GetAddr(entry)
        Return Costanti.DatiEeprom(a) + If(word, 256 * Costanti.DatiEeprom(a + 1), 0)
    End Function

    ''' <summary>
    ''' Clicks the named menu item and waits 400 ms of pumped events for the form to load and fill
    ''' in. It returns the same form it was given, after checking that the form is visible.
    ''' </summary>
    Private Shared Function Open(ByVal item As String, ByVal f As Form) As Form
        Menu(item)
        Pump(400)
        Assert.True(f.Visible)
        Return f
    End Function

    <Fact>
    Public Sub CaldoShowsAndWritesTheCanisterCount()
        Poke(EPMA_ES1NEV, 2)
        Dim f = Open("ssmnuSlave1", Forms.FrmConfCaldo)
        Assert.Equal("2", Ctl(f, "TextBox1_0").Text)
        ' Setting Value raises the bar's change handler, which writes to the image straight away,
        ' so the Peek below needs no Pump first.
        CType(Ctl(f, "HScrollBar1_0"), HScrollBar).Value = 3
        Assert.Equal(3, Peek(EPMA_ES1NEV))
        f.Close() : Pump()
    End Sub

    <Fact>
    Public Sub OpzioniShowsAndWritesTheSerialNumber()
        Poke(EPMA_MATRICOLADIS, 42)
        Dim f = Open("smnuOpzioni", Forms.FrmOpzioni)
        Dim box = Ctl(f, "TextBox1_0")
        Assert.Equal("42", box.Text)
        box.Text = "77"
        ' Enter in the box writes it (the form's own KeyPress handler).
        box.Focus()
        ' A real Return keystroke is sent to the box's window so that the form's KeyPress handler
        ' runs. Pump then lets that key event be handled before the image is read.
        Ui.Run("xdotool", "key --window " & CStr(box.Handle.ToInt64()) & " Return")
        Pump()
        Assert.Equal(77, Peek(EPMA_MATRICOLADIS))
        f.Close() : Pump()
    End Sub

    ' Password: the first four take up to 99999, the last two up to 9999; Enter writes the box.
    <Fact>
    Public Sub PasswordWritesItsLargestValues()
        Dim f = Open("smnuPassword", Forms.FrmPassword)
        ' The first box takes a value above 65535, so its entry spans three bytes. The second box
        ' fits in two.
        For Each p In {(Box:="TextBox1_0", Value:=99999, Entry:=EPMA_PASSWORD), (Box:="TextBox1_4", Value:=9999, Entry:=EPMA_PASSWORD + 4)}
            Dim box = Ctl(f, p.Box)
            box.Text = CStr(p.Value)
            box.Focus()
            Ui.Run("xdotool", "key --window " & CStr(box.Handle.ToInt64()) & " Return")
            Pump()
            Dim a = GetAddr(p.Entry)
            ' The third byte is added only for values above 65535. For example, 99999 reads as 159
            ' + 256 * 134 + 65536 * 1.
            Assert.Equal(p.Value, Costanti.DatiEeprom(a) + 256 * Costanti.DatiEeprom(a + 1) + If(p.Value > 65535, 65536 * Costanti.DatiEeprom(a + 2), 0))
        Next
        f.Close() : Pump()
    End Sub

    ' Azione Preventiva stays usable through a long session: each value written comes back to
    ' the form through its labels.
    <Fact>
    Public Sub AzionePreventivaTakesManyWrites()
        Dim f = Open("smnuAzionePreventiva", Forms.FrmAzPre)
        Dim box = Ctl(f, "TextBox1_0")
        box.Text = "5"
        box.Focus()
        ' Sends Return 260 times with no delay. Pump(1000) lets the form work through all of them
        ' before the final edit below is checked.
        Ui.Run("xdotool", "key --delay 0 --repeat 260 --window " & CStr(box.Handle.ToInt64()) & " Return")
        Pump(1000)
        box.Text = "9"
        Ui.Run("xdotool", "key --window " & CStr(box.Handle.ToInt64()) & " Return")
        Pump()
        Assert.Equal(9, Peek(EPMA_DECDEP))
        f.Close() : Pump()
    End Sub

    <Fact>
    Public Sub MoneteBanconoteShowsAndWritesACoinValue()
        ' Coin values are words offset by 32768 (the slider shows value - 32768).
        Poke(EPMA_MONETA, 32768 + 250, True)
        Dim f = Open("smnuMoneteBanconote", Forms.FrmMoneteBanconote)
        ' The image holds 33018, and the slider shows 250, which is that word minus 32768.
        Assert.Equal(250, CType(Ctl(f, "HScrollBar1_0"), HScrollBar).Value)
        CType(Ctl(f, "HScrollBar1_0"), HScrollBar).Value = 300
        Assert.Equal(32768 + 300, Peek(EPMA_MONETA, True))
        f.Close() : Pump()
    End Sub

    <Fact>
    Public Sub DosiShowsAndWritesADrinkParameter()
        Poke(EPMA_DOSE1 + 1, 5)
        Dim f = Open("smnuDosi", Forms.FrmDosi)
        ' The first button in the panel stands for drink 1. Clicking it loads that drink's
        ' parameters into the row-0 controls checked next.
        Dim drink = CType(CType(Ctl(f, "FlowLayoutPanel1"), FlowLayoutPanel).Controls(0), Button)
        Assert.Equal("Selezione 1", drink.Text)
        drink.PerformClick()
        Pump()
        Assert.Equal("5", Ctl(f, "TextBox0_0").Text)
        CType(Ctl(f, "HScrollBar0_0"), HScrollBar).Value = 7
        Assert.Equal(7, Peek(EPMA_DOSE1 + 1))
        f.Close() : Pump()
    End Sub

    <Fact>
    Public Sub OrologioShowsAndWritesATimeSlotAndCopiesThePcTime()
        Poke(EPMA_ORAI1, 7)
        Dim f = Open("mnuOrologio", Forms.FrmOrologio)
        Assert.Equal("7", Ctl(f, "TextBox3_0").Text)
        CType(Ctl(f, "HScrollBar3_0"), HScrollBar).Value = 9
        Assert.Equal(9, Peek(EPMA_ORAI1))
        ' Button1 copies the PC clock into the image. The year is kept as two digits, hence
        ' Now.Year Mod 100.
        CType(Ctl(f, "Button1"), Button).PerformClick()
        Assert.Equal(Now.Day, Peek(CKMA_DAY))
        Assert.Equal(Now.Year Mod 100, Peek(CKMA_YEAR))
        f.Close() : Pump()
    End Sub

    <Fact>
    Public Sub ItemNumberVegaShowsAndWritesASectorCode()
        ' The Vega menus follow slaveC when the menus are enabled (a loaded file's slave flag).
        Costanti.slaveC = True
        ' NewFile runs again after slaveC is set, so the menus are rebuilt with the slave flag in
        ' force before the Vega item is clicked.
        NewFile()
        Pump()
        Poke(EPMA_IN_2 + 1, 12)
        Dim f = Open("smnuItemNumberSlave2", Forms.FrmItemNumberSpirali)
        Assert.Equal("12", Ctl(f, "TextBox2").Text)
        Assert.Equal("Settore 11", Ctl(f, "Label2").Text)
        CType(Ctl(f, "HScrollBar2"), HScrollBar).Value = 20
        Assert.Equal(20, Peek(EPMA_IN_2 + 1))
        f.Close() : Pump()
    End Sub

    <Fact>
    Public Sub SlaveVegaShowsAndWritesASectorAndTheMode()
        Costanti.slaveC = True
        NewFile()
        Pump()
        Poke(EPMA_ASSSETT, 5)
        ' Mode 2 should show as RadioButton3 checked.
        Poke(EPMA_TIPOFR, 2)
        Dim f = Open("ssmnuSlave2", Forms.FrmConfFreddo)
        Dim box = Ctl(f, "TextBox2")
        Assert.Equal("5", box.Text)
        Assert.True(CType(Ctl(f, "RadioButton3"), RadioButton).Checked)
        Assert.True(Ctl(f, "GroupBox1").Enabled)
        box.Text = "9"
        box.Focus()
        Ui.Run("xdotool", "key --window " & CStr(box.Handle.ToInt64()) & " Return")
        Pump()
        Assert.Equal(9, Peek(EPMA_ASSSETT))
        ' Checking RadioButton1 writes mode 0 at once, the reverse of the mapping from 2 to
        ' RadioButton3 asserted above.
        CType(Ctl(f, "RadioButton1"), RadioButton).Checked = True
        Assert.Equal(0, Peek(EPMA_TIPOFR))
        f.Close() : Pump()
    End Sub
End Class
