''' <summary>
''' Keeps a general machine configuration screen in step with numbered addresses reached through
''' Seriale. Load, Timer1 and, for two addresses, Activated pass addresses to Seriale.Ondat, and
''' FormClosed passes the Load addresses to Seriale.Offdat. Incoming values arrive as an address in
''' Slabel0 and a value in Slabel1. LabelA_TextChanged routes each value onto the combos, a switch,
''' the motor speed bars or the encoder bars. User edits go the other way: the change handlers pass
''' a pair of addresses to WriteControl, and the shared NoWrite flag stays true while code moves a
''' control so that the value isn't written straight back.
''' </summary>
Public Class FrmConfGen

    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim NoWrite As Boolean = True
    Dim Prima As Boolean
    ''' <summary>
    ''' Form number from NumForm, used as the first index into Matrice when filling the combos.
    ''' </summary>
    Dim ThisForm As Byte

    ''' <summary>
    ''' Runs on every activation, not just the first, so these two addresses go to Seriale.Ondat
    ''' again each time the form regains focus.
    ''' </summary>
    Private Sub FrmConfGen_Activated1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Seriale.Ondat(6260)		' Abilitazioni Input
        Seriale.Ondat(6267)		' Numero Scambio Per PosizioneNEW 
    End Sub

    Public Sub InitMessaggi()
        ThisForm = NumForm(Me)

        ' The controls are handed to VisualizzaMessaggi in the order shown by the trailing
        ' numbers, so inserting one shifts the position of every later control.
        Dim Elenco As New Collection
        Elenco.Add(Label3_0)            '0 Tast Vert/Oriz
        Elenco.Add(Label1_0)            '1 Tipo Macchina
        Elenco.Add(Label1_1)            '2 Tipo Tastiera
        Elenco.Add(GroupBox7)           '3 Velocità motori
        Elenco.Add(Label2_0)            '4 Motorid 1
        Elenco.Add(Label2_1)            '5 Motorid 2
        Elenco.Add(Label2_2)            '6 Motorid 3
        Elenco.Add(Label2_3)            '7 Motorid 4
        Elenco.Add(Label2_4)            '8 Motorid 5
        Elenco.Add(Label2_5)            '9 Motorid Gruppo
        Elenco.Add(Label2_6)            '10 Motorid 7
        Elenco.Add(Label2_7)            '11 Motorid 8
        Elenco.Add(GroupBox2)           '12 Impulsi encoder
        Elenco.Add(LabelIE1)            '13 Pos 1
        Elenco.Add(LabelIE2)            '14 Pos 2

        VisualizzaMessaggi(Elenco, Titolo(Me))

        '-------------------------------------
        'Carica le combo con le scritte giuste
        '-------------------------------------
        Dim TmpVal As Double
        ' The selection is read before Clear because clearing the items drops it to -1; on the
        ' first call from Load the combo is still empty, so it is -1 and nothing is restored.
        TmpVal = ComboBox1.SelectedIndex
        ComboBox1.Items.Clear()
        Dim I As Byte
        For I = 0 To 2
            ComboBox1.Items.Add(Matrice(ThisForm, 17 + I))
        Next
        If TmpVal > -1 Then
            ' Held true so that restoring the selection doesn't reach Combo_SelectedIndexChanged
            ' as a user change and get written out.
            NoWrite = True
            ComboBox1.SelectedIndex = TmpVal
            TextBox2_0.Text = ComboBox1.Items.Item(TmpVal).ToString
        End If
        TmpVal = ComboBox2.SelectedIndex
        ComboBox2.Items.Clear()
        For I = 0 To 4
            ComboBox2.Items.Add(Matrice(ThisForm, 20 + I))
        Next
        If TmpVal > -1 Then
            NoWrite = True
            ' Example: with ComboBox2 on index 3, the list is rebuilt from Matrice entries 20 to
            ' 24, index 3 is picked again, and TextBox2_1 shows the text of entry 23.
            ComboBox2.SelectedIndex = TmpVal
            TextBox2_1.Text = ComboBox2.Items.Item(TmpVal).ToString
        End If
        ' This also clears the initial True of NoWrite, so the change handlers only start writing
        ' after the first InitMessaggi finishes.
        NoWrite = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turns itself off first, so each enabling of Timer1 repeats the Load requests only once;
        ' the four encoder addresses are not repeated here.
        Timer1.Enabled = False

        'richiede la situazione attuale quando parte la videata
        Seriale.Ondat(6608)
        Seriale.Ondat(6609)
        Seriale.Ondat(6610)
        For i = 0 To 7
            Seriale.Ondat(6611 + i)		' Velocita Motori 0..7
        Next
        Seriale.Ondat(6260)		' Abilitazioni Input
        Seriale.Ondat(6267)		' Numero Scambio Per PosizioneNEW 

    End Sub

    Private Sub FrmConfGen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Calls Seriale.Offdat for the same addresses that Load passed to Seriale.Ondat.
        Seriale.Offdat(6608)
        Seriale.Offdat(6609)
        Seriale.Offdat(6610)
        For i = 0 To 7
            Seriale.Offdat(6611 + i)		' Velocita Motori 0..7
        Next
        Seriale.Offdat(6260)		' Abilitazioni Input
        Seriale.Offdat(6267)		' Numero Scambio Per PosizioneNEW 

        Seriale.Offdat(10397)	' Impulsi encoder 1 blink 100
        Seriale.Offdat(10398)	' Impulsi encoder 2 blink 100
        Seriale.Offdat(10399)	' Impulsi encoder 1 blink 10
        Seriale.Offdat(10400)	' Impulsi encoder 2 blink 10

    End Sub

    Private Sub FrmConfGen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Y() As String = New String(2) {}
        Control.CheckForIllegalCrossThreadCalls = False

        'richiede la situazione attuale quando parte la videata
        Seriale.Ondat(6608)
        Seriale.Ondat(6609)
        Seriale.Ondat(6610)
        For i = 0 To 7
            Seriale.Ondat(6611 + i)		' Velocita Motori 0..7
        Next
        Seriale.Ondat(6260)		' Abilitazioni Input
        Seriale.Ondat(6267)		' Numero Scambio Per PosizioneNEW 

        Seriale.Ondat(10397)	' Impulsi encoder 1 blink 100
        Seriale.Ondat(10398)	' Impulsi encoder 2 blink 100
        Seriale.Ondat(10399)	' Impulsi encoder 1 blink 10
        Seriale.Ondat(10400)	' Impulsi encoder 2 blink 10

        ' Runs after the Ondat calls; it is where the combos first get their items, and it leaves
        ' NoWrite false.
        InitMessaggi()
        Me.TopMost = True
    End Sub


    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Static, so the count carries across calls; a change from a disabled label exits before
        ' it is counted.
        Static Prima As Byte

        If sender.Enabled = False Then
            Exit Sub
        End If

        NoWrite = True
        ' Slabel0 carries the address and Slabel1 its value; Val gives 0 for non-numeric text,
        ' which matches no case.
        Dim Sla0 As Long = Val(Slabel0.Text)
        Dim Sla1 As Long = Val(Slabel1.Text)
        Select Case Sla0
            Case 6260			' Abilitazioni Input
            Case 6267			' Numero Scambio Per PosizioneNEW 
                ' Stores the count that DisableSPEEDMOT compares each speed bar's index against.
                NFIPOS1 = Sla1
                DisableSPEEDMOT()

            Case 6608
                ' modello di placca
                If Sla1 > 2 Then
                    ComboBox1.SelectedIndex = 0
                    TextBox2_0.Text = ComboBox1.Items.Item(0).ToString
                Else
                    ComboBox1.SelectedIndex = Sla1
                    TextBox2_0.Text = ComboBox1.Items.Item(Sla1).ToString
                End If
                If Sla1 = 2 Then
                    GroupBox2.Enabled = True
                Else
                    GroupBox2.Enabled = False
                End If

            Case 6609
                ' Tastiera Alfanumerica
                If Sla1 > 4 Then
                    ComboBox2.SelectedIndex = 0
                    TextBox2_1.Text = ComboBox2.Items.Item(0).ToString
                Else
                    ComboBox2.SelectedIndex = Sla1
                    TextBox2_1.Text = ComboBox2.Items.Item(Sla1).ToString
                End If

            Case 6610
                ' Only bit 0 is shown, so 5 turns the switch on and 4 turns it off; the whole
                ' value stays in ABILGEN so that AbilitazioniONE_OnChange keeps the other bits.
                ABILGEN = Sla1
                If ABILGEN And 1 Then
                    AxiSwitchToggleX2_0.Active = True
                Else
                    AxiSwitchToggleX2_0.Active = False
                End If

            Case 6611 To 6618			' Velocita Motori 0..7
                ' Example: address 6614 gives index 3, which updates TextBox1_3 and HScrollBar1_3.
                Indice = Sla0 - 6611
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

            ' Only the first two encoder addresses have a case, so values for 10399 and 10400 are
            ' ignored here.
            Case 10397
                HScrollBar1.Value = Sla1
                TextBox1.Text = Sla1
            Case 10398
                HScrollBar2.Value = Sla1
                TextBox2.Text = Sla1
        End Select
        NoWrite = False

        ' Trace: the counter goes from 1 to 12 over the first twelve handled changes. The
        ' thirteenth enables GroupBox7 and moves the counter to 13, and after that nothing
        ' changes.
        If Prima = 12 Then
            GroupBox7.Enabled = True
            Prima = Prima + 1
        ElseIf Prima < 12 Then
            Prima = Prima + 1
        End If
    End Sub

    Private Sub DisableSPEEDMOT()
        Control.CheckForIllegalCrossThreadCalls = False
        Dim c As Control
        For Each c In GroupBox7.Controls
            ' Indice is the part of the name after the first underscore, so HScrollBar1_3 gives 3.
            Indice = Mid(c.Name, InStr(c.Name, "_") + 1, Len(c.Name) - InStr(c.Name, "_"))
            ' Index 5, the group motor, is skipped, so this method never switches its bar on or
            ' off.
            If Indice <> "5" Then
                If TypeOf c Is HScrollBar Then

                    ' Example: with NFIPOS1 = 4, bars 0 to 3 are enabled and bars 4, 6 and 7 are
                    ' disabled.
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
        ' Example: HScrollBar1_3 writes to 6614 with 6625 as the second address; the second
        ' address is 11 above the first, as it is for the combos and the switch.
        NAdd = 6611 + CInt(Indice)
        NAddR = 6622 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)
    End Sub


    Private Sub Combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        If NoWrite = True Then Exit Sub
        Valore = sender.SelectedIndex
        Nome = sender.name
        Select Case Nome
            Case "ComboBox1"
                NAdd = 6608
                NAddR = 6619
            Case "ComboBox2"
                NAdd = 6609
                NAddR = 6620
        End Select
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub AbilitazioniONE_OnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX2_0.OnChange
        Dim TmpVal As Boolean
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        TmpVal = sender.Active

        ' AxiSwitchToggleX2_0 gives index 0, so only bit 0 is set or cleared. For example, ABILGEN
        ' 6 becomes 7 when the switch turns on, and 7 becomes 6 when it turns off.
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        If TmpVal = True Then
            ABILGEN = CByte(ABILGEN Or 2 ^ CInt(Indice))
        Else
            ABILGEN = CByte(ABILGEN And (Not (2 ^ CInt(Indice))))
        End If
        NAdd = 6610
        NAddR = 6621
        WriteControl(NAdd, NAddR, ABILGEN)
    End Sub
    Private Sub ImpulsiEncoder_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged, HScrollBar2.ValueChanged
        If NoWrite = True Then Exit Sub
        SetScroll(sender, 100)
        Valore = sender.Value
        ' Character 10 of HScrollBar1 or HScrollBar2 is its trailing digit, so bar 1 writes 10397
        ' with 10399 and bar 2 writes 10398 with 10400.
        Indice = sender.name.chars(10)
        NAdd = 10397 + CInt(Indice - 1)
        NAddR = 10399 + CInt(Indice - 1)
        WriteControl(NAdd, NAddR, Valore)
    End Sub

End Class
