Imports System.IO
Imports WinCialde

''' <summary>The ActiveX stand-ins on WinCialde's forms (the toggle's OnChange is in FileJobTests' offline test).</summary>
<Collection("WinCialde")>
Public Class ControlTests
    <Fact>
    Public Sub SliderPositionRaisesOnPositionChangeThatFrmGsmStoresAndSaves()
        Dim f = Start()
        CloseChildren()
        Dim e(12927) As Byte
        e(0) = 1 : e(6) = 1
        Dim p = Path.Combine(Temp, "wincialde-gsm.prm")
        WritePrm(p, e)
        Dim answer As New ModalAnswerer(p)
        f.smnuLoad.PerformClick()
        Pump(1500)
        answer.Stop()
        Dim gsm = OpenForm(f.smnuModemGSM, "frmGSM")
        ' Offline the form waits for OPEN of a .tlm: 492 bytes, each followed by a filler byte,
        ' then chkLow, 7, chkHigh (987 bytes, the older of the two lengths OpenFile takes).
        Dim tlm = Path.Combine(Temp, "wincialde.tlm")
        Dim data As New List(Of Byte)
        Dim chk = 0
        For i = 0 To 491
            Dim b As Byte = If(i = 278, 15, If(i = 279, 3, 0))   ' day 15 (10211), monthly (10212)
            data.Add(b) : data.Add(&H33)
            chk = (chk + b + &H33) And &HFFFF
        Next
        data.Add(CByte(chk And 255)) : data.Add(7) : data.Add(CByte(chk >> 8))
        File.WriteAllBytes(tlm, data.ToArray)
        answer = New ModalAnswerer(tlm)
        CType(Ctl(gsm, "ButtonOPEN"), ToolStripButton).PerformClick()
        Pump(1500)
        answer.Stop()
        Dim slider = Ctl(gsm, "AxiSwitchSliderX0")
        Assert.Equal(3, slider.Position)
        ' Weekly over a day above 7 leaves the form editable: the next move is taken too.
        slider.Position = 2
        slider.Position = 1
        ' frmGSM's OnPositionChange handler sends mode 10212 through its labels into DatoX(279).
        Dim datoX = CType(gsm.GetType.GetField("DatoX", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(gsm), Byte())
        Assert.Equal(CByte(1), datoX(279))
        ' SAVE writes the form's fields into a .tlm of the same layout.
        Dim save = CType(Ctl(gsm, "ButtonSAVE"), ToolStripButton)
        Assert.True(save.Enabled)
        Ctl(gsm, "TextBox1_1").Text = "apn.saved"
        Dim saved = Path.Combine(Temp, "wincialde-saved.tlm")
        File.WriteAllBytes(saved, New Byte(1499) {})     ' a longer file stands there
        answer = New ModalAnswerer(saved)
        save.PerformClick()
        Pump(500)
        answer.Stop()
        Dim raw = File.ReadAllBytes(saved)
        Assert.Equal(1403, raw.Length)
        Dim logical = Enumerable.Range(0, (raw.Length - 3) \ 2).Select(Function(i) raw(2 * i)).ToArray
        Assert.Equal(CByte(1), logical(279))
        Assert.Contains("apn.saved", System.Text.Encoding.ASCII.GetString(logical))
        Dim sum = raw.Take(raw.Length - 3).Sum(Function(b) CInt(b)) And &HFFFF
        Assert.Equal(sum, raw(raw.Length - 3) + 256 * raw(raw.Length - 1))
        CloseChildren()
    End Sub
End Class
