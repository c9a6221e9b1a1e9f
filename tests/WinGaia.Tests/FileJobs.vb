''' <summary>
''' Two test classes share the single MDIForm from Main. One checks that File &gt; New shows the
''' machine-type form and writes the chosen type at byte 56. The other builds .prm files with
''' Prm.Make and runs Load and Save through WithFile. It then checks the memory image, the machine
''' type and the boxes shown.
''' </summary>
<Collection("Gaia")>
Public Class FileJobs
    <Fact>
    Public Sub NewFileOpensMachineChoiceAndEnablesMenus()
        Dim m = Main
        NewFile()
        Dim sel As ForSelOffline = Forms.ForSelOffline
        Assert.True(sel.Visible)
        Assert.True(m.mnuConfigurazione.Enabled)
        CType(Ctl(sel, "ComboBox1"), ComboBox).SelectedIndex = 3
        Assert.Equal(3, CInt(Costanti.DatiEeprom(56)))
        Assert.Equal(3, Costanti.TipoMacchina)
        sel.Close()
        Pump()
    End Sub
End Class

<Collection("Gaia")>
Public Class PrmJobs
    Private ReadOnly Dir As String = Temp

    Public Sub New()
        Directory.CreateDirectory(Dir)
        Dim m = Main
    End Sub

    <Fact>
    Public Sub LoadThenSaveKeepsTheImageAndAnEdit()
        Dim mem(4095) As Byte
        ' Bytes below 32 stay zero because a .prm carries memory only from 32 up; byte 56 then
        ' gets 4 as the machine type.
        For i = 32 To 4095 : mem(i) = CByte((i * 7) Mod 256) : Next
        mem(56) = 4
        Dim src = Path.Combine(Dir, "prova.prm")
        File.WriteAllBytes(src, Prm.Make(mem))
        ' 8347 = 2 × (76 + 4096) + 3: each header and memory byte with its filler, then the three
        ' checksum bytes.
        Assert.Equal(8347, New FileInfo(src).Length)

        Dim seen = WithFile("smnuLoad", src, "OpenFileDialog1")
        Assert.Empty(seen.FindAll(Function(s) s.Contains("non Valido")))
        For i = 32 To 4095 : Assert.Equal(mem(i), Costanti.DatiEeprom(i)) : Next
        Assert.Equal(4, Costanti.TipoMacchina)
        Assert.True(Main.smnuSave.Enabled)
        Assert.EndsWith("FileOpen : prova.prm", Main.Text)

        ' An edit through the engine (Tipo Macchina, entry 1, lives at byte 56), then Save and Load again.
        WriteControl(EPMA_TIPOMACCHINA, 0, 7)
        Dim out = Path.Combine(Dir, "salvato.prm")
        File.Delete(out)
        seen = WithFile("smnuSave", out, "SaveFileDialog1")
        Assert.Contains(seen, Function(s) s.Contains("Salvataggio avvenuto con successo"))
        Assert.Equal(8347, New FileInfo(out).Length)
        ' Clearing the image first means the values checked below can only come from the reload.
        Array.Clear(Costanti.DatiEeprom, 0, 4096)
        WithFile("smnuLoad", out, "OpenFileDialog1")
        Assert.Equal(7, CInt(Costanti.DatiEeprom(56)))
        Assert.Equal(7, Costanti.TipoMacchina)
        ' Starts at 57, since byte 56 now holds the edit 7.
        For i = 57 To 4095 : Assert.Equal(mem(i), Costanti.DatiEeprom(i)) : Next
    End Sub

    <Fact>
    Public Sub LoadRefusesABadChecksumOrAnotherBoard()
        Dim mem(4095) As Byte
        Dim bad = Prm.Make(mem)
        ' Flipping one bit changes the sum, so the stored checksum no longer matches.
        bad(100) = bad(100) Xor 1
        Dim f1 = Path.Combine(Dir, "rotto.prm")
        File.WriteAllBytes(f1, bad)
        Assert.Contains(WithFile("smnuLoad", f1, "OpenFileDialog1"), Function(s) s.Contains("Checksum Errato"))

        Dim f2 = Path.Combine(Dir, "altra.prm")
        File.WriteAllBytes(f2, Prm.Make(mem, "0507AA"))
        Assert.Contains(WithFile("smnuLoad", f2, "OpenFileDialog1"), Function(s) s.Contains("Scheda non Compatibile"))
    End Sub
End Class
