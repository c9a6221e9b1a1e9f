Imports System.IO
Imports WinCialde

''' <summary>Start, File > Load of a .prm, offline editing, File > Save, Lingue and Com, through WinCialde's own forms.</summary>
<Collection("WinCialde")>
Public Class FileJobTests
    Private Shared ReadOnly Dir As String = Path.Combine(Temp, "wincialde-tests")

    Private Shared Function Image() As Byte()
        Dim e(12927) As Byte
        e(0) = 1 : e(1) = 1 : e(2) = 0        ' slave flags of units 1-3
        e(6) = 1                              ' version (FrmSave writes "A" + it after "0331A")
        Return e
    End Function

    Private Shared Function LoadPrm(ByVal f As MDIForm, ByVal name As String, ByVal e As Byte(), Optional ByVal board As String = "0331AB", Optional ByVal bad As Boolean = False) As String
        Directory.CreateDirectory(Dir)
        Dim p = Path.Combine(Dir, name)
        WritePrm(p, e, board, bad)
        Dim answer As New ModalAnswerer(p)
        f.smnuLoad.PerformClick()
        Pump(1500)
        answer.Stop()
        Return answer.All
    End Function

    ' The start with nothing setting the level (DEMO), with lines on COM1 and COM3 in the
    ' program's folder: this test again, in a child test run of its own (WINCIALDE_DEMO).
    <Fact>
    Public Sub StartOpensInDemoProbesTheComPortsAndLoadsWithoutSaveOrWriteBoard()
        If Environment.GetEnvironmentVariable("WINCIALDE_DEMO") Is Nothing Then
            Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -method WinCialde.Tests.FileJobTests.StartOpensInDemoProbesTheComPortsAndLoadsWithoutSaveOrWriteBoard -noshadow -parallel none", Environment.GetCommandLineArgs()(0), GetType(FileJobTests).Assembly.Location)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
            psi.EnvironmentVariables("WINCIALDE_DEMO") = "1"
            Dim p = Process.Start(psi)
            Dim out = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(120000) Then p.Kill()
            Assert.True(out.Result.Contains("Total: 1, Errors: 0, Failed: 0"), out.Result)
            Return
        End If
        Dim folder = WinCialde.My.MyProject.Application.Info.DirectoryPath
        Directory.SetCurrentDirectory(folder)
        Using com1 = Board.Line.Open(folder, "COM1"), com3 = Board.Line.Open(folder, "COM3")
            Dim f = Start()
            Assert.EndsWith(" - DEMO", f.Text)
            Assert.True(f.smnuLoad.Enabled)
            Assert.False(f.smnuConnect.Enabled)
            Assert.False(f.smnuWriteBoard.Enabled)
            Assert.False(f.mnuConfigurazione.Enabled)
            Assert.True(f.mnuLingue.Enabled)
            ' The language file's menu row is applied: column 2 is Load.
            Assert.Equal("Load", f.smnuLoad.Text)
            ' The start's port probe ticks the first port that opens and disables those that don't.
            Assert.True(f.smnuCOM1.Checked)
            Assert.False(f.smnuCOM2.Enabled)
            ' Com > Com 3 opens it and ticks it alone.
            f.smnuCOM3.PerformClick()
            Pump(200)
            Assert.True(f.smnuCOM3.Checked)
            Assert.False(f.smnuCOM1.Checked)
            Assert.Equal(3, Variabili.Pcom)
            WinCialde.My.MyProject.Forms.FrmSeriale.SerialPort1.Close()
            ' A file loaded in DEMO keeps Save and Write Board off.
            LoadPrm(f, "demo.prm", Image())
            Assert.True(f.mnuConfigurazione.Enabled)
            Assert.False(f.smnuSave.Enabled)
            Assert.False(f.smnuWriteBoard.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadAcceptsAPrmAndRefusesABadChecksumOrBoard()
        Dim f = Start()
        CloseChildren()
        Dim e = Image()
        Assert.Contains("Checksum Errato", LoadPrm(f, "bad.prm", e, bad:=True))
        Assert.Contains("Scheda non Compatibile", LoadPrm(f, "other.prm", e, board:="0202AB"))
        LoadPrm(f, "good.prm", e)
        Assert.Contains("FileOpen : good.prm", f.Text)
        Assert.Equal(1, CInt(Variabili.Slave(1)))
        Assert.True(f.mnuConfigurazione.Enabled)
        CloseChildren()
    End Sub

    <Fact>
    Public Sub LoadRefusesAFileLongerThanAPrm()
        Dim f = Start()
        CloseChildren()
        Directory.CreateDirectory(Dir)
        Dim p = Path.Combine(Dir, "long.prm")
        WritePrm(p, Image())
        Using s = File.Open(p, FileMode.Append) : s.Write(New Byte() {0, 0}, 0, 2) : End Using
        Dim answer As New ModalAnswerer(p)
        f.smnuLoad.PerformClick()
        Pump(1500)
        answer.Stop()
        Assert.Contains("Lunghezza non Valida", answer.All)
        Assert.True(f.MenuStrip1.Enabled)
    End Sub

    ' A language number above the nine slots (7598) still unlocks FrmMess and its close box.
    <Fact>
    Public Sub MessaggiCustomUnlocksWithALanguageNumberAboveNine()
        Dim f = Start()
        CloseChildren()
        Dim e = Image()
        e(Routine.GetAddr(7598)) = 12
        LoadPrm(f, "mess.prm", e)
        Dim mess = OpenForm(f.smnuMessaggiCustom, "FrmMess")
        Pump(1500)
        Assert.True(mess.ControlBox)
        Assert.True(Ctl(mess, "GroupBox1").Enabled)
        CloseChildren()
    End Sub

    <Fact>
    Public Sub OfflineFormsShowTheFileAndEditTheImage()
        Dim f = Start()
        CloseChildren()
        Dim e = Image()
        e(Routine.GetAddr(6611)) = 42          ' FrmConfGen: speed of motor 0
        e(Routine.GetAddr(6610)) = 6           ' FrmConfGen: ABILGEN, bit 0 off
        e(Routine.GetAddr(6844)) = 17          ' FrmTempi: first time
        e(Routine.GetAddr(440)) = 1            ' FrmPreselezioni: type of key 1
        e(Routine.GetAddr(6642)) = 244 : e(Routine.GetAddr(6642) + 1) = 1   ' FrmMoneteBanconote: coin 0 = 500
        e(Routine.GetAddr(10501)) = &HD2 : e(Routine.GetAddr(10501) + 1) = 4   ' FrmPrezzi (FrmParametri): price 1 = 1234
        LoadPrm(f, "edit.prm", e)
        Pump(1500)

        Dim gen = OpenForm(f.ssmnuGenerale, "FrmConfGen")
        Assert.Equal("42", Ctl(gen, "TextBox1_0").Text)
        Dim bar = Ctl(gen, "HScrollBar1_0")
        bar.Value = 60
        Assert.Equal(CByte(bar.Value), DatiEeprom(Routine.GetAddr(6611)))
        Assert.NotEqual(CByte(42), DatiEeprom(Routine.GetAddr(6611)))
        ' A click on the toggle flips it, and its OnChange writes ABILGEN bit 0 through WriteControl.
        Dim toggle = Ctl(gen, "AxiSwitchToggleX2_0")
        Assert.False(toggle.Active)
        UserClick(toggle)
        Assert.True(toggle.Active)
        Assert.Equal(CByte(7), DatiEeprom(Routine.GetAddr(6610)))
        gen.Close()

        Dim tempi = OpenForm(f.smnuTempiSoglie, "FrmTempi")
        Assert.Equal("17", Ctl(tempi, "TextBox1_1").Text)
        tempi.Close()
        Dim presel = OpenForm(f.smnuPreselezioni, "FrmPreselezioni")
        Assert.Equal("1", Ctl(presel, "TextBox1_0").Text)
        presel.Close()
        Dim monete = OpenForm(f.smnuMoneteBanconote, "FrmMoneteBanconote")
        Assert.Equal("500", Ctl(monete, "TextBox1_0").Text)
        monete.Close()
        ' A plain form shows the file's value, and its bar writes the image.
        Dim prezzi = OpenForm(f.ssmnuImpostaPrezzi, "FrmPrezzi")
        Assert.Equal("1234", prezzi.Controls("TextBox0").Text)
        CType(prezzi.Controls("HScrollBar0"), HScrollBar).Value = 2000
        Assert.Equal(2000, DatiEeprom(Routine.GetAddr(10501)) + 256 * DatiEeprom(Routine.GetAddr(10501) + 1))
        prezzi.Close()
        CloseChildren()
    End Sub

    <Fact>
    Public Sub OpeningAFormLeavesTheLastEditAsItStands()
        Dim f = Start()
        CloseChildren()
        Dim e = Image()
        e(Routine.GetAddr(6844)) = 17
        LoadPrm(f, "lastedit.prm", e)
        Dim tempi = OpenForm(f.smnuTempiSoglie, "FrmTempi")
        Ctl(tempi, "HScrollBar1_1").Value = 33
        tempi.Close()
        Assert.Equal(CByte(33), DatiEeprom(Routine.GetAddr(6844)))
        ' Mono raises a scroll bar's ValueChanged while InitializeComponent sets its Minimum.
        Dim wrote As New List(Of String)
        For Each t In {GetType(FrmTemperatura), GetType(FrmAzPre), GetType(FrmMess), GetType(FrmMoneteBanconote), GetType(frmExtratempi2), GetType(frmExtratempi3), GetType(frmInOut), GetType(frmItemNumber1), GetType(frmItemNumber2), GetType(frmItemNumber3)}
            Dim form = CType(Activator.CreateInstance(t), Form)
            form.Show()
            Pump(300)
            If DatiEeprom(Routine.GetAddr(6844)) <> 33 Then wrote.Add(form.Name & ": " & DatiEeprom(Routine.GetAddr(6844)))
            DatiEeprom(Routine.GetAddr(6844)) = 33
            form.Close()
        Next
        Assert.True(wrote.Count = 0, String.Join(vbLf, wrote))
    End Sub

    <Fact>
    Public Sub DosiShowsADrinksDosesAndAScrollBarWritesTheImage()
        Dim f = Start()
        CloseChildren()
        Dim e = Image()
        e(Routine.GetAddr(860 + 4)) = 8                ' drink 5: ENBGEN, bit 3
        e(Routine.GetAddr(1040 + 4)) = 3               ' EPN1EVB: group 1, field 0
        e(Routine.GetAddr(2660 + 4)) = 55              ' EPTS12E: group 2, field 5
        e(Routine.GetAddr(4880 + 4)) = 66              ' REF1E2: group 5, field 1
        e(Routine.GetAddr(8567 + 4)) = 120             ' CODBEV: 7_5
        LoadPrm(f, "dosi.prm", e)
        Pump(500)
        Dim d = OpenForm(f.smnuDosi, "FrmDosi")
        UserClick(Ctl(d, "Label1_5"))
        Pump(800)
        Assert.Equal("3", Ctl(d, "TextBox1_0").Text)
        Assert.Equal(3, Ctl(d, "HScrollBar1_0").Value)
        Assert.Equal("55", Ctl(d, "TextBox2_5").Text)
        Assert.Equal("66", Ctl(d, "TextBox5_1").Text)
        Assert.Equal(120, Ctl(d, "HScrollBar7_5").Value)
        Assert.True(Ctl(d, "AxiSwitchToggleX1_3").Active)
        Assert.True(Ctl(d, "TabPage1").Enabled)
        Ctl(d, "HScrollBar2_5").Value = 77
        Assert.Equal(CByte(77), DatiEeprom(Routine.GetAddr(2660 + 4)))
        Assert.Equal(e(Routine.GetAddr(2660 + 3)), DatiEeprom(Routine.GetAddr(2660 + 3)))    ' drink 4's stays
        d.Close()
        CloseChildren()
    End Sub

    <Fact>
    Public Sub SaveBehindTheLevelWritesTheImageThatLoadsBack()
        Dim f = Start()
        CloseChildren()
        Try
            Dim e = Image()
            e(Routine.GetAddr(6844)) = 17
            LoadPrm(f, "tosave.prm", e)
            Assert.True(f.smnuSave.Enabled)
            ' The edit goes into the in-memory image, as FrmTempi's scrollbar puts it there.
            Routine.WriteControl(6844, 0, 33)
            Dim saved = Path.Combine(Dir, "saved.prm")
            File.WriteAllBytes(saved, New Byte(29999) {})     ' a longer file stands there
            ' File > Save: FrmSave's offline path runs its progress bar to 100 (minutes under Mono
            ' before its mend), then asks for the file.
            Dim answer As New ModalAnswerer(saved)
            f.smnuSave.PerformClick()
            Dim t = Environment.TickCount
            Do
                Pump(200)
            Loop Until Application.OpenForms("FrmSave") Is Nothing OrElse Environment.TickCount - t > 30000
            ' The file is asked for within seconds, not after minutes of a frozen window.
            Assert.True(Environment.TickCount - t < 30000, "File > Save took " & (Environment.TickCount - t) & " ms")
            Pump(500)
            answer.Stop()
            Assert.Equal(26011L, New FileInfo(saved).Length)
            Dim data = ReadPrm(saved)
            Assert.Equal("saved", Text.Encoding.ASCII.GetString(data, 0, 5))
            Assert.Equal("0331AB", Text.Encoding.ASCII.GetString(data, 34, 6))
            Assert.Equal(CByte(33), data(76 + Routine.GetAddr(6844)))

            DatiEeprom(Routine.GetAddr(6844)) = 0
            answer = New ModalAnswerer(saved)
            f.smnuLoad.PerformClick()
            Pump(1500)
            answer.Stop()
            Assert.DoesNotContain("Errore File", answer.All)
            Assert.Equal(CByte(33), DatiEeprom(Routine.GetAddr(6844)))
        Finally
            CloseChildren()
        End Try
    End Sub

    <Fact>
    Public Sub LingueRecaptionsOpenForms()
        Dim f = Start()
        CloseChildren()
        LoadPrm(f, "lingue.prm", Image())
        Dim other = {f.smnuLingue1, f.smnuLingue2}.First(Function(i) Not i.Checked)
        Dim tempi = OpenForm(f.smnuTempiSoglie, "FrmTempi")
        tempi.Text = "?"
        other.PerformClick()
        Assert.True(other.Checked)
        ' The menu row of the new language and the form's title from its row.
        Assert.Equal(If(other.Text = "English", "Configuration", "Configurazione"), f.mnuConfigurazione.Text)
        Assert.NotEqual("?", tempi.Text)
        CloseChildren()
    End Sub

    ' Each move of a slider comes back through the form's own labels as a reading, and these forms
    ' count the readings they take.
    <Fact>
    Public Sub ManySliderMovesKeepTheFormsWritingTheImage()
        Dim f = Start()
        CloseChildren()
        Dim e = Image()
        e(2) = 1                              ' unit 3 too, for its extra times
        LoadPrm(f, "moves.prm", e)
        For Each job In {({f.ssmnuGruppoCialde, "frmGruppoCialde", "HScrollBar1", "HScrollBar2", 10240}),
                         ({f.ssmnuET2, "frmExtratempi2", "HScrollBar1_1", "HScrollBar1_2", 8367}),
                         ({f.ssmnuET3, "frmExtratempi3", "HScrollBar1_1", "HScrollBar1_2", 8467})}
            Dim form = OpenForm(job(0), job(1))
            Pump(500)
            For i = 1 To 150
                Ctl(form, job(2)).Value = 3 + i Mod 2
                Ctl(form, job(3)).Value = 5 + i Mod 2
            Next
            Assert.Equal(CByte(3), DatiEeprom(Routine.GetAddr(job(4))))
            Assert.Equal(CByte(5), DatiEeprom(Routine.GetAddr(job(4) + 1)))
            form.Close()
        Next
    End Sub
End Class
