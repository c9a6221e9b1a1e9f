''' <summary>
''' Configurazione > Conf Macchina > Generale: machine type, single jug and the eight gear motor
''' speeds (EPMA_/RAMA_ entries 1 to 20). The speed group opens once the values are in; motors past
''' the canister count (EPMA_NFIPOS1) are disabled.
''' </summary>
Public Class FrmConfGen

    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim NoWrite As Boolean = True
    Dim NFIPOS1 As Long
    Dim BRICCOUNICO As Long

    Private Sub FrmConfGen_Activated1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The canister count is requested again on every activation.
        Seriale.Ondat(EPMA_NFIPOS1)
    End Sub

    Public Sub InitMessaggi()
        Call AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer disables itself, so each start requests the values only once.
        Timer1.Enabled = False

        'richiede la situazione attuale quando parte la videata
        Seriale.Ondat(EPMA_TIPOMACCHINA)
        Seriale.Ondat(EPMA_BRICCOUNICO)
        For i = 0 To 7
            Seriale.Ondat(EPMA_VELMOTORID + i)		' Velocita Motori 0..7
        Next
        Seriale.Ondat(EPMA_NFIPOS1)
    End Sub

    Private Sub FrmConfGen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(EPMA_TIPOMACCHINA)
        Seriale.Offdat(EPMA_BRICCOUNICO)
        For i = 0 To 7
            Seriale.Offdat(EPMA_VELMOTORID + i)		' Velocita Motori 0..7
        Next
        Seriale.Offdat(EPMA_NFIPOS1)
    End Sub

    Private Sub FrmConfGen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This is a static property, so cross-thread checks are turned off for every control in
        ' the process.
        Control.CheckForIllegalCrossThreadCalls = False
        InitMessaggi()
        Timer1.Enabled = True
        Me.TopMost = True
        MdiParent = MDIForm
    End Sub


    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Static Prima As Byte

        If sender.Enabled = False Then
            Exit Sub
        End If

        ' Setting the combo, scroll bars and the check box below fires their change handlers;
        ' NoWrite makes those handlers return instead of writing the value back.
        NoWrite = True
        Dim Sla0 As Long = Val(Slabel0.Text)
        Dim Sla1 As Long = Val(Slabel1.Text)
        Select Case Sla0
            Case EPMA_NFIPOS1
                NFIPOS1 = Sla1
                DisableSPEEDMOT()

            Case EPMA_TIPOMACCHINA
                ' Type 11 (Gaia FAP) is item 10, as in ForSelOffline; a type with no item shows item 0.
                If Sla1 = 11 Then
                    ComboBox1.SelectedIndex = 10
                ElseIf Sla1 > 9 Then
                    ComboBox1.SelectedIndex = 0
                Else
                    ComboBox1.SelectedIndex = Sla1
                End If
                TextBox2_0.Text = ComboBox1.Text

            Case EPMA_BRICCOUNICO
                BRICCOUNICO = Sla1
                ' Only bit 0 drives the box, matching the "_0" suffix used when it writes.
                CheckBox2_0.Checked = (BRICCOUNICO And 1) <> 0

            Case EPMA_VELMOTORID To EPMA_VELMOTORID + 7			' Velocita Motori 0..7
                Indice = Sla0 - EPMA_VELMOTORID
                Select Case Indice
                    Case 0
                        EditControl(TextBox1_0, HScrollBar1_0, Sla1, False, False)
                    Case 1
                        EditControl(TextBox1_1, HScrollBar1_1, Sla1, False, False)
                    Case 2
                        EditControl(TextBox1_2, HScrollBar1_2, Sla1, False, False)
                    Case 3
                        EditControl(TextBox1_3, HScrollBar1_3, Sla1, False, False)
                    Case 4
                        EditControl(TextBox1_4, HScrollBar1_4, Sla1, False, False)
                    Case 5
                        EditControl(TextBox1_5, HScrollBar1_5, Sla1, False, False)
                    Case 6
                        EditControl(TextBox1_6, HScrollBar1_6, Sla1, False, False)
                    Case 7
                        EditControl(TextBox1_7, HScrollBar1_7, Sla1, False, False)
                End Select
        End Select
        NoWrite = False

        ' Prima is a Static local, kept across calls. It counts label changes and enables
        ' GroupBox7, which starts disabled, once the timer's 11 values are in; after that it stays
        ' at 11, so the group is enabled only once.
        If Prima = 10 Then
            GroupBox7.Enabled = True
            Prima = Prima + 1
        ElseIf Prima < 10 Then
            Prima = Prima + 1
        End If
    End Sub

    Private Sub DisableSPEEDMOT()
        Control.CheckForIllegalCrossThreadCalls = False
        Dim c As Control
        For Each c In GroupBox7.Controls
            ' The index is the text after "_" in the control name, so renaming these controls
            ' changes which motor they map to.
            Indice = Mid(c.Name, InStr(c.Name, "_") + 1, Len(c.Name) - InStr(c.Name, "_"))
            ' Motor 5 (the group gear motor) is never enabled or disabled here.
            If Indice <> "5" Then
                If TypeOf c Is HScrollBar Then
                    ' Scroll bars whose index is NFIPOS1 or more are disabled.
                    If Indice > (NFIPOS1 - 1) Then
                        c.Enabled = False
                    Else
                        c.Enabled = True
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub SpeedMotori_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_7.ValueChanged
        If NoWrite = True Then Exit Sub
        SetScroll(sender, 10)
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' The index comes from the name suffix. For HScrollBar1_3, NAdd is 8 and NAddR is 16.
        NAdd = EPMA_VELMOTORID + CInt(Indice)
        NAddR = RAMA_VELMOTORID + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)
    End Sub


    Private Sub Combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If NoWrite = True Then Exit Sub
        ' Item 10 (Gaia FAP) is stored as 11; items 0 to 9 keep their index (as ForSelOffline).
        If ComboBox1.SelectedIndex = 10 Then
            Valore = 11
        Else
            Valore = ComboBox1.SelectedIndex
        End If
        TextBox2_0.Text = ComboBox1.Text
        TipoMacchina = Valore
        WriteControl(EPMA_TIPOMACCHINA, RAMA_TIPOMACCHINA, Valore)
    End Sub

    Private Sub BriccoUnico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2_0.CheckedChanged
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' For the "_0" box the mask is 2^0 = 1. Only that bit changes.
        If sender.Checked = True Then
            BRICCOUNICO = CByte(BRICCOUNICO Or 2 ^ CInt(Indice))
        Else
            BRICCOUNICO = CByte(BRICCOUNICO And (Not (2 ^ CInt(Indice))))
        End If
        WriteControl(EPMA_BRICCOUNICO, RAMA_BRICCOUNICO, BRICCOUNICO)
    End Sub

End Class
