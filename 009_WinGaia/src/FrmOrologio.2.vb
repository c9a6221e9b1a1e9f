Partial Public Class FrmOrologio

    ' Each scroll bar's entries (EPROM entry, RAM twin; Costanti.vb): the board's clock (Set Clock:
    ' hour, minute, day, month, year, day of week), the time slots (Accendi: start and end of
    ' slots 1 to 4, hours and minutes, and their enable) and the washes (Lavaggi 1 to 4, hours and
    ' minutes). Its box is the TextBox of the same number.
    Private ReadOnly Voci As New Dictionary(Of HScrollBar, Integer())

    ''' <summary>
    ''' Timer1 is enabled last because its Tick reads Voci through Indirizzi, so the map must
    ''' already be filled before any entry is requested.
    ''' </summary>
    Private Sub FrmOrologio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Form.CheckForIllegalCrossThreadCalls = False
        ' Each entry of Voci is a triple: the scroll bar, its EPROM entry and its RAM twin. The
        ' clock bars use 0 as their twin, and HScrollBar3_0, for example, maps to EPMA_ORAI1 and
        ' RAMA_ORAI1.
        Dim Tabella As Object() = {
            HScrollBar1_0, CKMA_HOUR, 0, HScrollBar1_1, CKMA_MINUTE, 0, HScrollBar1_2, CKMA_DAY, 0,
            HScrollBar1_3, CKMA_MONTH, 0, HScrollBar1_4, CKMA_YEAR, 0, HScrollBar1_5, CKMA_DAYWEEK, 0,
            HScrollBar3_0, EPMA_ORAI1, RAMA_ORAI1, HScrollBar3_1, EPMA_MINI1, RAMA_MINI1,
            HScrollBar3_2, EPMA_ORAF1, RAMA_ORAF1, HScrollBar3_3, EPMA_MINF1, RAMA_MINF1,
            HScrollBar3_4, EPMA_ORAI2, RAMA_ORAI2, HScrollBar3_5, EPMA_MINI2, RAMA_MINI2,
            HScrollBar3_6, EPMA_ORAF2, RAMA_ORAF2, HScrollBar3_7, EPMA_MINF2, RAMA_MINF2,
            HScrollBarr3_0, EPMA_ORAI3, RAMA_ORAI3, HScrollBarr3_1, EPMA_MINI3, RAMA_MINI3,
            HScrollBarr3_2, EPMA_ORAF3, RAMA_ORAF3, HScrollBarr3_3, EPMA_MINF3, RAMA_MINF3,
            HScrollBarr3_4, EPMA_ORAI4, RAMA_ORAI4, HScrollBarr3_5, EPMA_MINI4, RAMA_MINI4,
            HScrollBarr3_6, EPMA_ORAF4, RAMA_ORAF4, HScrollBarr3_7, EPMA_MINF4, RAMA_MINF4,
            HScrollBar2_0, EPMA_ORAIL1, RAMA_ORAIL1, HScrollBar2_1, EPMA_MINIL1, RAMA_MINIL1,
            HScrollBar2_2, EPMA_ORAIL2, RAMA_ORAIL2, HScrollBar2_3, EPMA_MINIL2, RAMA_MINIL2,
            HScrollBar2_4, EPMA_ORAIL3, RAMA_ORAIL3, HScrollBar2_5, EPMA_MINIL3, RAMA_MINIL3,
            HScrollBar2_6, EPMA_ORAIL4, RAMA_ORAIL4, HScrollBar2_7, EPMA_MINIL4, RAMA_MINIL4}
        ' Step 3 takes one triple per pass. With 30 bars (90 items), i runs 0, 3, …, 87, so the
        ' table's length must stay a multiple of three or Tabella(i + 2) runs past the end.
        For i = 0 To Tabella.Length - 1 Step 3
            ' Assigning by key replaces the earlier value, so a bar listed twice keeps only its
            ' last pair.
            Voci(Tabella(i)) = {Tabella(i + 1), Tabella(i + 2)}
        Next
        modifyHscroll(Me)
        Call InitMessaggi()
        Me.TopMost = True
        Me.MdiParent = MDIForm
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        'Aggiorna la lingua del Form
        Call AggiornaLabel(Me)
    End Sub

    ' The entries the form shows: every scroll bar's, the seconds and the slots' enable.
    Private Function Indirizzi() As List(Of Integer)
        ' Only the EPROM entry v(0) of each bar is listed. The seconds and the slots' enable have
        ' no bar in Voci, so they are added after the loop.
        Dim l As New List(Of Integer)
        For Each v In Voci.Values
            l.Add(v(0))
        Next
        l.Add(CKMA_SECOND)
        l.Add(EPMA_ENAOR)
        Return l
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One request per entry, once; FormClosed releases the same entries.
        Timer1.Enabled = False
        ' Indirizzi builds a fresh list from Voci on each call; FormClosed walks the same list, so
        ' it releases exactly what was requested here.
        For Each n In Indirizzi()
            Ondat(n)
        Next
    End Sub

    Private Sub FrmOrologio_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For Each n In Indirizzi()
            Offdat(n)
        Next
    End Sub

    ''' <summary>
    ''' Slabel0 carries the entry and Slabel1 its value, and Val turns text that is not a number
    ''' into 0.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim Nadd As Long = Val(Slabel0.Text)
        Dim Value As Long = Val(Slabel1.Text)
        ' The boards' values are shown without being written back.
        Nowrite = True
        ' Every bar is checked, and each box is found by renaming its bar. HScrollBar2_3 gives
        ' TextBox2_3, and HScrollBarr3_0 gives TextBoxr3_0. Find(...)(0) needs that box to exist.
        For Each v In Voci
            If v.Value(0) = Nadd Then
                EditControl(Controls.Find(v.Key.Name.Replace("HScrollBar", "TextBox"), True)(0), v.Key, Value)
            End If
        Next
        ' Outside ENAB_0's Minimum and Maximum, a value is clamped to the nearer end. Only exactly
        ' 1 reads "On".
        Select Case Nadd
            Case EPMA_ENAOR
                ENAB_0.Value = Math.Min(Math.Max(Value, ENAB_0.Minimum), ENAB_0.Maximum)
                ENABL_0.Text = If(ENAB_0.Value = 1, "On", "Off")
            ' The clock fields keep their last values between calls, so the view below always
            ' shows the latest value of all six, whichever entry has just arrived.
            Case CKMA_HOUR : Ora = Value
            Case CKMA_MINUTE : Minuti = Value
            Case CKMA_DAY : Giorno = Value
            Case CKMA_MONTH : Mese = Value
            Case CKMA_YEAR : Anno = Value
            Case CKMA_DAYWEEK : GiornoSett = Value
        End Select
        ' Clock View: the time, then the date and the day of the week.
        Label7.Text = Format(Ora, "00") & ":" & Format(Minuti, "00")
        ' Format pads each field to two digits. Day 3, month 9 and year 24 on weekday 2 show as
        ' 03/09/24 (2), and hour 7 and minute 5 show above as 07:05.
        Label20.Text = Format(Giorno, "00") & "/" & Format(Mese, "00") & "/" & Format(Anno, "00") & " (" & GiornoSett & ")"
        ' The flag is cleared only after every control has been set, so none of the ValueChanged
        ' handlers fired above writes back.
        Nowrite = False
    End Sub

    Private Sub Orologio_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, _
        HScrollBar2_0.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_7.ValueChanged, _
        HScrollBar3_0.ValueChanged, HScrollBar3_1.ValueChanged, HScrollBar3_2.ValueChanged, HScrollBar3_3.ValueChanged, HScrollBar3_4.ValueChanged, HScrollBar3_5.ValueChanged, HScrollBar3_6.ValueChanged, HScrollBar3_7.ValueChanged, _
        HScrollBarr3_0.ValueChanged, HScrollBarr3_1.ValueChanged, HScrollBarr3_2.ValueChanged, HScrollBarr3_3.ValueChanged, HScrollBarr3_4.ValueChanged, HScrollBarr3_5.ValueChanged, HScrollBarr3_6.ValueChanged, HScrollBarr3_7.ValueChanged
        ' The handler returns for a value that is only being shown, and for a bar that has no
        ' entries in Voci.
        If Nowrite Or Not Voci.ContainsKey(sender) Then Exit Sub
        Controls.Find(sender.Name.Replace("HScrollBar", "TextBox"), True)(0).Text = sender.Value
        ' The write covers the EPROM entry and its RAM twin; the clock bars pass a twin of 0.
        WriteControl(Voci(sender)(0), Voci(sender)(1), sender.Value)
    End Sub

    Private Sub ENAB_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_0.ValueChanged
        ' The caption follows ENAB_0 even while Nowrite is set, so it always matches what is
        ' shown.
        ENABL_0.Text = If(ENAB_0.Value = 1, "On", "Off")
        If Nowrite Then Exit Sub
        WriteControl(EPMA_ENAOR, RAMA_ENAOR, ENAB_0.Value)
    End Sub

    ' Copy PC TIME: the PC's date and time go to the board's clock.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Now is read once, so all seven fields come from the same instant.
        Dim Adesso As Date = Now
        WriteControl(CKMA_HOUR, 0, Adesso.Hour)
        WriteControl(CKMA_MINUTE, 0, Adesso.Minute)
        WriteControl(CKMA_SECOND, 0, Adesso.Second)
        WriteControl(CKMA_DAY, 0, Adesso.Day)
        WriteControl(CKMA_MONTH, 0, Adesso.Month)
        ' For example, the year 2024 is sent as 24, the two digits the clock view shows.
        WriteControl(CKMA_YEAR, 0, Adesso.Year Mod 100)
        ' Weekday with its default first day gives Sunday as 1 through Saturday as 7.
        WriteControl(CKMA_DAYWEEK, 0, Weekday(Adesso))
    End Sub

End Class
