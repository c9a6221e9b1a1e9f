' Shows and edits a device clock and a block of group-11 parameters in an MDI child form. Load
' builds ListPar, fills DUD and, when online, starts Timer1. The first tick reads group 11, copies
' it into the controls and, unless that read fails, clears OnInit. Each later tick polls the clock
' with ReadContin(4) and redraws the device and PC times. Every change handler checks OnInit so
' that values set during loading are not sent back; clock edits go out as one 7-byte record
' through WriteOutOfGroup(5), and parameter edits go through writeNumeric.
Imports System.Threading.Thread
Public Class FrmOrologio

    ''' <summary>
    ''' Stays True until the first timer tick has loaded the controls, and while it is True every
    ''' change handler returns without writing. If the group 11 read fails, it is never cleared.
    ''' </summary>
    Dim OnInit As Boolean = True

    Private Sub FrmOrologio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        makeList()

        InitMessaggi()
        ' When offline the timer is not started here, so nothing is read and OnInit stays True.
        If offline Then
            GroupBox2.Enabled = False

        Else
            Timer1.Enabled = True
        End If

    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
        Dim passo As Integer
        passo = DUD.SelectedIndex
        ' A -1 index (nothing chosen yet) falls back to the first item, so the rebuilt list always
        ' shows one entry and the previous choice survives a rerun.
        If passo < 0 Then passo = 0
        DUD.Items.Clear()
        For cont As Integer = 0 To 6
            ' Seven entries, taken from lista at offset 24 past this form's start index; their
            ' order matches the page numbers used in DUD_SelectedItemChanged.
            DUD.Items.Add(lista(startReturn(Me) + 24 + cont))
        Next

        DUD.Text = DUD.Items.Item(passo)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' When busy, it returns with the timer still running, so the tick retries later.
        If busy Then Exit Sub
        ' Stopped while the device is read so that ticks cannot overlap; it is restarted only at
        ' the end, so each early Exit Sub leaves polling stopped.
        Timer1.Enabled = False
        If OnInit Then
            If Routine.ReadGroup(11, True) Then
                loadValues()
                EnabComp(True)
            Else
                EnabComp(False)

                ' Read failed: the form is locked, its menu entry is disabled and the timer stays
                ' off.
                RTC = False
                MDIForm.OrologioToolStripMenuItem.Enabled = False
                Exit Sub


            End If
        End If


        If offline Then
            OnInit = False
            Exit Sub
        End If

        Dim esito2 As esito = Routine.ReadContin(4, Nothing)

        If esito2.ErrorCode = 0 Then
            If esito2.ReturnedArray IsNot Nothing Then

                ' Bit 0x2 of the status byte marks the clock as present. The remaining bytes
                ' follow the write record shifted by one: 1 second, 2 minute, 3 hour, 4 weekday, 5
                ' day, 6 month, 7 year minus 2000.
                If esito2.ReturnedArray(0) And &H2 Then
                    FullCtr1.UpdateOOR(esito2.ReturnedArray(3))
                    FullCtr2.UpdateOOR(esito2.ReturnedArray(2))
                    FullCtr3.UpdateOOR(esito2.ReturnedArray(5))
                    FullCtr4.UpdateOOR(esito2.ReturnedArray(6))
                    FullCtr5.UpdateOOR(esito2.ReturnedArray(7) + 2000)
                    ' Weekday 1..7 maps to list index 0..6; any other value blanks the control.
                    If esito2.ReturnedArray(4) > 0 And esito2.ReturnedArray(4) < 8 Then DomainUpDown1.SelectedIndex = esito2.ReturnedArray(4) - 1 Else DomainUpDown1.Text = ""

                    Try
                        ' Invalid fields such as month 0 make the DateTime constructor throw,
                        ' which is shown as an unset clock.
                        Dim prova As New DateTime(esito2.ReturnedArray(7) + 2000, esito2.ReturnedArray(6), esito2.ReturnedArray(5), esito2.ReturnedArray(3), esito2.ReturnedArray(2), esito2.ReturnedArray(1))
                        LabelBoard.Text = Format(prova, "d MMMM yyyy HH:mm")
                    Catch ex As Exception
                        LabelBoard.Text = "Orologio non configurato"
                    End Try


                Else
                    LabelBoard.Text = "Orologio non presente"
                    Button1.Enabled = False
                    GroupBox2.Enabled = False
                End If

            End If
        End If

        LabelPC.Text = Format(Now(), "dddd d MMMM yyyy HH:mm")

        OnInit = False
        Timer1.Start()
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        ' Only direct children of the form are switched; controls inside group boxes follow their
        ' container.
        For Each C As Control In Me.Controls
            C.Enabled = flag
        Next
    End Sub

#Region "synchro"
    Dim ListPar As New ArrayList 'tutti i controlli numerici


    Private Sub loadValues()


        Dim t As Par
        For Each t In ListPar
            Routine.setNumeric(t.Controllo, t.Gruppo, t.IDPar)
        Next

        ' Parameter 24 is a flag byte kept whole in abda; only bit 0x2 is shown, on TrackBar1.
        abda = ListVal(11, 24)
        If abda And (2) Then TrackBar1.Value = 1 Else TrackBar1.Value = 0


    End Sub

#End Region

#Region "scriviPar"
    Private abda As Byte
#End Region

#Region "Changed"

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged


        ' Ignores the change made by loadValues.
        If OnInit Then Exit Sub


        If TrackBar1.Value = 0 Then
            ' Clears bit 0x2 and keeps the other flags, e.g. 0x07 becomes 0x05; the Or branch sets
            ' it back.
            abda = abda And (&HFD)
        Else
            abda = abda Or (&H2)

        End If


        Routine.writePar(11, 24, abda)

    End Sub


    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If OnInit Then Exit Sub
        Dim t As Par = getPar(ListPar, sender)
        ' The characters after the seven-letter FullCtr prefix give the control number, e.g.
        ' FullCtr19 gives 19.
        Dim d As Double = Val(sender.name.substring(7))
        ' Controls 15 to 30 form the paged block. On DUD page n above 0 the index moves by
        ' 38+(n-1)*16, so FullCtr19 (slot 0) on page 2 writes parameter 54.
        If d >= 15 And d <= 30 Then
            If DUD.SelectedIndex > 0 Then
                t.IDPar = t.IDPar + 38 + (DUD.SelectedIndex - 1) * 16
            End If
        End If

        Routine.writeNumeric(t.Controllo, t.Gruppo, t.IDPar)

    End Sub


    Private Sub FullCtr1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FullCtr1.ValueChanged, FullCtr2.ValueChanged, FullCtr3.ValueChanged, FullCtr4.ValueChanged, FullCtr5.ValueChanged
        If OnInit Then Exit Sub
        ' Disabled during the write so that it cannot be edited again before WriteOutOfGroup
        ' returns.
        sender.enabled = False
        ' The clock record is second, minute, hour, weekday 1..7 (0 when none), day, month, and
        ' year minus 2000; seconds come from the PC. For example, 14:30 on 5 March 2024 gives
        ' {s,30,14,wd,5,3,24}.
        Dim arr(6) As Byte
        arr(0) = Now().Second
        arr(1) = FullCtr2.Value
        arr(2) = FullCtr1.Value
        If DomainUpDown1.SelectedIndex >= 0 Then
            arr(3) = DomainUpDown1.SelectedIndex + 1
        Else
            arr(3) = 0
        End If
        arr(4) = FullCtr3.Value
        arr(5) = FullCtr4.Value
        ' A year outside 2000..2255 does not fit a Byte and makes this assignment throw.
        arr(6) = FullCtr5.Value - 2000

        Routine.WriteOutOfGroup(5, arr)

        sender.enabled = True
    End Sub


    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If OnInit Then Exit Sub
        DomainUpDown1.Enabled = False
        Dim arr(6) As Byte
        arr(0) = Now().Second
        arr(1) = FullCtr2.Value
        arr(2) = FullCtr1.Value
        ' Same record as in FullCtr1_ValueChanged, but the weekday comes from the new selection.
        arr(3) = DomainUpDown1.SelectedIndex + 1
        arr(4) = FullCtr3.Value
        arr(5) = FullCtr4.Value
        arr(6) = FullCtr5.Value - 2000

        Routine.WriteOutOfGroup(5, arr)

        DomainUpDown1.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Enabled = False
        Dim arr(6) As Byte
        arr(0) = Now().Second
        arr(1) = Now().Minute
        arr(2) = Now().Hour
        ' DayOfWeek counts Sunday as 0, so adding 1 gives 1..7 in the same order as DomainUpDown1.
        arr(3) = Now().DayOfWeek + 1
        arr(4) = Now().Day
        arr(5) = Now().Month
        ' Two-digit year, e.g. 2024 gives 24.
        arr(6) = Now().Year() Mod 2000

        Routine.WriteOutOfGroup(5, arr)


        Button1.Enabled = True
    End Sub

    Private Sub DUD_SelectedItemChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DUD.SelectedItemChanged
        Dim off As Integer = 0
        ' Page 0 uses parameters 0..15; page n uses the 16-parameter block starting at
        ' 38+(n-1)*16, e.g. page 1 is 38..53 and page 6 is 118..133.
        If DUD.SelectedIndex > 0 Then off = 38 + ((DUD.SelectedIndex - 1) * 16)
        ' The control-to-slot order repeats makeList's, so each control shows the same slot on
        ' every page.
        Routine.setNumeric(FullCtr19, 11, 0 + off)
        Routine.setNumeric(FullCtr20, 11, 1 + off)
        Routine.setNumeric(FullCtr27, 11, 2 + off)
        Routine.setNumeric(FullCtr28, 11, 3 + off)
        Routine.setNumeric(FullCtr21, 11, 4 + off)
        Routine.setNumeric(FullCtr22, 11, 5 + off)
        Routine.setNumeric(FullCtr29, 11, 6 + off)
        Routine.setNumeric(FullCtr30, 11, 7 + off)
        Routine.setNumeric(FullCtr17, 11, 8 + off)
        Routine.setNumeric(FullCtr18, 11, 9 + off)
        Routine.setNumeric(FullCtr25, 11, 10 + off)
        Routine.setNumeric(FullCtr26, 11, 11 + off)
        Routine.setNumeric(FullCtr15, 11, 12 + off)
        Routine.setNumeric(FullCtr16, 11, 13 + off)
        Routine.setNumeric(FullCtr23, 11, 14 + off)
        Routine.setNumeric(FullCtr24, 11, 15 + off)

    End Sub

#End Region

#Region "registrazione"
    Private Sub makeList()

        ' Entries 0..15 are page 0 of the paged block; FullCtr_ValueChanged shifts them for other
        ' pages.
        ListPar.Add(Routine.makePar(FullCtr19, 11, 0))
        ListPar.Add(Routine.makePar(FullCtr20, 11, 1))
        ListPar.Add(Routine.makePar(FullCtr27, 11, 2))
        ListPar.Add(Routine.makePar(FullCtr28, 11, 3))
        ListPar.Add(Routine.makePar(FullCtr21, 11, 4))
        ListPar.Add(Routine.makePar(FullCtr22, 11, 5))
        ListPar.Add(Routine.makePar(FullCtr29, 11, 6))
        ListPar.Add(Routine.makePar(FullCtr30, 11, 7))
        ListPar.Add(Routine.makePar(FullCtr17, 11, 8))
        ListPar.Add(Routine.makePar(FullCtr18, 11, 9))
        ListPar.Add(Routine.makePar(FullCtr25, 11, 10))
        ListPar.Add(Routine.makePar(FullCtr26, 11, 11))
        ListPar.Add(Routine.makePar(FullCtr15, 11, 12))
        ListPar.Add(Routine.makePar(FullCtr16, 11, 13))
        ListPar.Add(Routine.makePar(FullCtr23, 11, 14))
        ListPar.Add(Routine.makePar(FullCtr24, 11, 15))

        ' Parameters 16..23 are fixed and never paged.
        ListPar.Add(Routine.makePar(FullCtr8, 11, 16))
        ListPar.Add(Routine.makePar(FullCtr7, 11, 17))
        ListPar.Add(Routine.makePar(FullCtr9, 11, 18))
        ListPar.Add(Routine.makePar(FullCtr10, 11, 19))
        ListPar.Add(Routine.makePar(FullCtr11, 11, 20))
        ListPar.Add(Routine.makePar(FullCtr12, 11, 21))
        ListPar.Add(Routine.makePar(FullCtr13, 11, 22))
        ListPar.Add(Routine.makePar(FullCtr14, 11, 23))


        Dim t As Par
        For Each t In ListPar
            ' All 24 controls share one handler, which finds the entry for the sender through
            ' getPar.
            AddHandler t.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next


    End Sub

#End Region

End Class
