' Shows a form page that mirrors device parameters held in ListVal as checkboxes and numeric
' controls, and writes user edits back with writePar and writeNumeric. On load, the form registers
' handlers and starts Timer1. The first tick reads parameter groups 12, 7, 22, 23 and 4, fills the
' controls and enables them, or disables them if any read fails. Handlers return early while
' OnInit is set, so filling the controls does not write values back. OnInit is cleared after that
' first load attempt, and from then on each user change writes its parameter.
Partial Public Class FrmTouch
    Inherits System.Windows.Forms.Form

    Private Sub FrmTouch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm

        makeList()

        'carico gli events handler per i check relativi agli ACC
        Dim chk As CheckBox
        ' Each control on TabPage2 is treated as a checkbox whose AccessibleName holds a bit
        ' number, which loadValues and CheckBoxFM_CheckedChanged turn into a byte and bit in group
        ' 0.
        For Each chk In TabPage2.Controls
            AddHandler chk.CheckedChanged, AddressOf CheckBoxFM_CheckedChanged
        Next

        ' modifica(20130108): inizializzo qui le descrizioni degli ingressi digitali
        InitMessaggi()

        Timer1.Enabled = True

    End Sub

    Private Sub makeList()
        ' Each entry ties a FullCtr control to group 12 and a parameter address, and getPar later
        ' looks controls up in this list.
        ListPar.Add(makePar(FullCtr1, 12, &H1A))
        ListPar.Add(makePar(FullCtr2, 12, &H1B))
        ListPar.Add(makePar(FullCtr3, 12, &H1C))
        ListPar.Add(makePar(FullCtr4, 12, &H1D))
        ListPar.Add(makePar(FullCtr5, 12, &H1E))
        ListPar.Add(makePar(FullCtr6, 12, &H22))
        ListPar.Add(makePar(FullCtr7, 12, &H23))
        ListPar.Add(makePar(FullCtr8, 12, &H24))
        ListPar.Add(makePar(FullCtr9, 12, &H25))
        ListPar.Add(makePar(FullCtr10, 12, &H26))
        ListPar.Add(makePar(FullCtr11, 12, &H2A))
        ListPar.Add(makePar(FullCtr12, 12, &H2B))
        ListPar.Add(makePar(FullCtr13, 12, &H2C))
        ListPar.Add(makePar(FullCtr14, 12, &H2D))
        ListPar.Add(makePar(FullCtr15, 12, &H2E))
        ListPar.Add(makePar(FullCtr16, 12, &H32))
        ListPar.Add(makePar(FullCtr17, 12, &H33))
        ListPar.Add(makePar(FullCtr18, 12, &H34))
        ListPar.Add(makePar(FullCtr19, 12, &H35))
        ListPar.Add(makePar(FullCtr20, 12, &H36))
        ListPar.Add(makePar(FullCtr21, 12, &H3A))
        ListPar.Add(makePar(FullCtr22, 12, &H3B))
        ListPar.Add(makePar(FullCtr23, 12, &H3C))
        ListPar.Add(makePar(FullCtr24, 12, &H3D))
        ListPar.Add(makePar(FullCtr25, 12, &H3E))
        ListPar.Add(makePar(FullCtr26, 12, &H42))
        ListPar.Add(makePar(FullCtr27, 12, &H43))
        ListPar.Add(makePar(FullCtr28, 12, &H44))
        ListPar.Add(makePar(FullCtr29, 12, &H45))
        ListPar.Add(makePar(FullCtr30, 12, &H46))
        ListPar.Add(makePar(FullCtr31, 12, &H49))
        ListPar.Add(makePar(FullCtr32, 12, &H4A))
        ListPar.Add(makePar(FullCtr33, 12, &H4B))
        ListPar.Add(makePar(FullCtr34, 12, &H4C))
        ListPar.Add(makePar(FullCtr35, 12, &H4D))
        ListPar.Add(makePar(FullCtr36, 12, &H4E))

        ' The handlers are attached only after the list is filled, so FullCtr_ValueChanged can
        ' always find the sender's entry.
        For Each p As Par In ListPar
            AddHandler p.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub

    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub



    Private Sub EnabComp(ByVal flag As Boolean)
        Dim C As Control

        For Each C In Me.Controls
            C.Enabled = flag
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' If a transfer is still running, the tick returns with the timer left enabled, so the
        ' read is retried on the next tick.
        If busy Then Return

        ' The timer is switched off first, so the groups are read once per form load.
        Timer1.Enabled = False
        'se riesce a leggere tutti i gruppi
        If ReadGroup(12, True) AndAlso ReadGroup(7, True) AndAlso ReadGroup(22, True) AndAlso ReadGroup(23, True) AndAlso ReadGroup(4, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' OnInit is cleared whether the read succeeded or failed, so later user changes are
        ' written.
        OnInit = False
    End Sub

    Private Sub loadValues()
        CheckBox1.Checked = ListVal(12, &H19) And &H1
        CheckBox2.Checked = ListVal(12, &H21) And &H1
        CheckBox3.Checked = ListVal(12, &H29) And &H1
        CheckBox4.Checked = ListVal(12, &H31) And &H1
        CheckBox5.Checked = ListVal(12, &H39) And &H1
        CheckBox6.Checked = ListVal(12, &H41) And &H1

        Dim n As Double
        Dim chk As CheckBox
        Dim k As Long
        For Each chk In TabPage2.Controls
            ' For example, an AccessibleName of "13" gives byte 78 + 13 \ 8 = 79 and bit 13 Mod 8
            ' = 5.
            k = 78 + chk.AccessibleName \ 8
            n = chk.AccessibleName Mod 8

            chk.Checked = ListVal(0, k) And 2 ^ n
        Next

        ' PuntoDec is set before the numeric controls are filled.
        PuntoDec = ListVal(4, 1) '22/02/2011 Testato che funziona
        For Each p As Par In ListPar
            setNumeric(p.Controllo, p.Gruppo, p.IDPar)
            With p.Controllo
                'forzo l'aggiornamento dei label info, perchè se il numeric key ha problemi, non fa update con valore invariato = 0
                If .ShowText <> "" OrElse (.AccessibleName = "" AndAlso .Value = .Minimum) Then
                    FullCtr_ValueChanged(p.Controllo, Nothing)
                End If
            End With
        Next
    End Sub

    Private Sub CheckBoxMP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged
        If OnInit Then Return 'esco subito perchè prima carico tutto!
        Dim val As Byte
        Dim add As Byte
        ' The checkbox name selects which group 12 byte holds its flag in bit 0.
        Select Case sender.name
            Case "CheckBox1"
                add = &H19
            Case "CheckBox2"
                add = &H21
            Case "CheckBox3"
                add = &H29
            Case "CheckBox4"
                add = &H31
            Case "CheckBox5"
                add = &H39
            Case "CheckBox6"
                add = &H41
        End Select
        val = ListVal(12, add)
        If sender.Checked Then
            ' Only bit 0 changes; for example, &H05 unchecked becomes &H05 And &HFE = &H04, and
            ' checking it again gives &H05.
            val = val Or &H1
        Else
            val = val And &HFE
        End If
        writePar(12, add, val)
    End Sub

    Private Sub CheckBoxFM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Return 'esco subito perchè prima carico tutto!
        Dim n As Object
        Dim m As Object

        Dim val As Byte

        ' The byte and bit come from AccessibleName in the same way as in loadValues, so reading
        ' and writing hit the same bit.
        n = 78 + sender.accessiblename \ 8
        m = sender.accessiblename Mod 8

        val = ListVal(0, n)
        If sender.Checked Then
            val = val Or 2 ^ m
        Else
            ' For example, m = 3 clears only the bit worth 8 and keeps the other seven bits of the
            ' stored byte.
            val = val And Not (2 ^ m)
        End If

        'scrivo
        writePar(0, n, val)

    End Sub

    ''' <summary>
    ''' The label and price are refreshed even during initial loading, but the device write is
    ''' skipped until OnInit is cleared.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) 'fa il sub generico in quanto la label cambia dimensioni tanto simpatico quanto lungo.
        SetLabelFullCtr(sender)
        SetPrezzo(sender)
        If OnInit Then Return
        With getPar(ListPar, CType(sender, FullCtr))
            writeNumeric(.Controllo, .Gruppo, .IDPar)
        End With
    End Sub

End Class
