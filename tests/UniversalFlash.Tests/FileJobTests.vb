' Jobs 1-3 of 007: open a Brilanix image, open a Motorola .s19, make the ISO files.
Public Class FileJobTests

    <Fact>
    Public Sub OpenBrilanixImageFillsFlashMapAndRecentList()
        Dim f = MainForm()
        Dim d = TempDir()
        Dim data = Enumerable.Range(0, 16).Select(Function(i) CByte(i + 1)).ToArray()
        Dim good = Path.Combine(d, "P10256A.mhx")
        File.WriteAllLines(good, {SRec(0, 0, Ascii("FW0256A")), SRec(2, &H10100, data), SRec(2, &H10110, data), SRec(8, 0, {})})
        f.ApriFile(good)
        Assert.Equal("0256A", Cod_VerBoard)
        Assert.Equal("File loaded", f.Label5.Text)
        Assert.Equal("Flash Brilanix / Motorola  -  P10256A.mhx", f.Text)
        Assert.Equal(good, f.FileToolStripMenuItem.DropDownItems(2).Text)
        Assert.Equal(1, CInt(FlashMem(1, &H100)))
        Assert.Equal(16, CInt(FlashMem(1, &H11F)))
        Assert.Equal(255, CInt(FlashMem(1, &H120)))
        Assert.Equal(1, CInt(SubBlock(1)))
        Assert.Equal(&H10120L, TopBlock(1, 0))
        Assert.Equal(3, BlocchiTotali)      ' 0x10000..0x1011F: 288 bytes, 3 packets
        Assert.True(f.Button1.Enabled)

        ' A bad checksum in the first S2 record: the code asks the board, and with no port it refuses;
        ' the map is cleared, so neither START nor the title offers the file opened before.
        Dim bad = Path.Combine(d, "P10256B.mhx")
        Dim rec = SRec(2, &H100, data)
        File.WriteAllLines(bad, {SRec(0, 0, Ascii("FW0256A")), rec.Substring(0, rec.Length - 2) & "00"})
        Using c As New DialogCloser
            f.ApriFile(bad)
            Assert.Contains("Error COM: No COM port enabled!", c.Seen)
        End Using
        Assert.False(f.Label5.Visible)
        Assert.False(f.Button1.Enabled)
        Assert.DoesNotContain("P10256A", f.Text)
    End Sub

    ' An AC16 image (lowest address C000): checksum word at C000, range C002/C004, CODSCH at C006,
    ' upgrade range at F9FA/F9FC with its checksum at F9FE, a record at FA00.
    Private Shared Function Ac16Lines() As String()
        Dim c000 As Byte() = {0, 0, &HC0, &H10, &HC0, &H20, &H12, &H34, 2, &HFF, 5, 0, &HFF, &HFF, &HFF, &HFF}
        Dim c010 = Enumerable.Range(1, 16).Select(Function(i) CByte(i)).ToArray()
        Dim f9f0 As Byte() = {&HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HC0, &H10, &HC0, &H18, 0, 0}
        Dim fa00 = Enumerable.Repeat(CByte(&HAA), 16).ToArray()
        Return {SRec(0, 0, Ascii("FWAC16A")), SRec(1, &HC000, c000), SRec(1, &HC010, c010), SRec(1, &HF9F0, f9f0), SRec(1, &HFA00, fa00), SRec(9, 0, {})}
    End Function

    ' Sum of big-endian words 0102 + 0304 + ... over C010 .. to-2.
    Private Shared Function WordSum(ByVal count As Integer) As Integer
        Dim s = 0
        For i = 0 To count - 1
            s += (2 * i + 1) * 256 + 2 * i + 2
        Next
        Return s And &HFFFF
    End Function

    <Fact>
    Public Sub OpenMotorolaS19ShowsMicroRevisionChecksum()
        Dim f = MainForm()
        Dim d = TempDir()
        ' After a Brilanix image START is offered; an S19 fills no flash map, so START is not.
        Dim mhx = Path.Combine(d, "P10256A.mhx")
        File.WriteAllLines(mhx, {SRec(0, 0, Ascii("FW0256A")), SRec(2, &H10100, {1}), SRec(8, 0, {})})
        f.ApriFile(mhx)
        Dim p = Path.Combine(d, "fw.s19")
        File.WriteAllLines(p, Ac16Lines())
        f.ApriFile(p)
        Assert.False(f.Button1.Enabled)
        Assert.Equal(6, microFile)
        Assert.Contains("Micro     AC16", f.TextBox1.Text)
        Assert.Contains("REV       FW0564BC_05", f.TextBox1.Text)
        Assert.Contains("CHECKSUM:  " & WordSum(8).ToString("X4"), f.TextBox1.Text)
        Assert.True(f.Button3.Enabled)

        Dim bad = Path.Combine(d, "bad.s19")
        File.WriteAllLines(bad, Ac16Lines().Take(2).Concat({"X1130000"}).ToArray())
        Using c As New DialogCloser
            f.ApriFile(bad)
            Assert.Contains("Error: Not a valid  file", c.Seen)
        End Using
        Assert.False(f.Button3.Enabled)

        ' The same image without the FA00 record is still AC16 but unmarked: nothing is computed for
        ' it, so only the Micro line shows and Make ISO stays off (no values left from fw.s19).
        Dim plain = Path.Combine(d, "plain.s19")
        File.WriteAllLines(plain, Ac16Lines().Where(Function(l) Not l.StartsWith("S113FA00")).ToArray())
        f.ApriFile(plain)
        Assert.Equal("Micro     AC16", f.TextBox1.Text)
        Assert.False(f.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub MakeIsoWritesPatchedS19HexUpg()
        Dim f = MainForm()
        Dim d = TempDir()
        Dim p = Path.Combine(d, "fw.s19")
        File.WriteAllLines(p, Ac16Lines())
        f.ApriFile(p)
        f.Button3.PerformClick()
        Dim name = Path.Combine(d, "FW0564BC_05")
        Assert.Equal({"FW0564BC_05.HEX", "FW0564BC_05.S19", "FW0564BC_05.UPG"}, f.ListBox2.Items.Cast(Of String)().ToArray())
        ' Plain single-byte text: each file starts with its S0 record, no byte-order mark.
        Assert.All({".S19", ".HEX", ".UPG"}, Sub(e) Assert.Equal("S0", Text.Encoding.ASCII.GetString(File.ReadAllBytes(name & e), 0, 2)))

        ' The .S19 holds every record, the checksum word patched in at C000; it loads back as valid.
        f.ApriFile(name & ".S19")
        Assert.Equal(WordSum(8), flashdata(&HC000) * 256 + flashdata(&HC001))
        Assert.Equal(6, File.ReadAllLines(name & ".S19").Length)
        ' .HEX stops below the upgrade area (F9FA word - 1 = C00F): S0, C000, S9.
        Dim hex = File.ReadAllLines(name & ".HEX")
        Assert.Equal(3, hex.Length)
        Assert.StartsWith("S113C000" & WordSum(8).ToString("X4"), hex(1))
        ' .UPG: records below FA00, the upgrade checksum (words C010..C016) patched in at F9FE.
        Dim upg = File.ReadAllLines(name & ".UPG")
        Assert.Equal(5, upg.Length)
        f.ApriFile(name & ".UPG")
        Assert.Equal(WordSum(4), flashdata(&HF9FE) * 256 + flashdata(&HF9FF))
    End Sub
End Class
