''' <summary>
''' Edits thirty preselection slots, each held as seven values at addresses thirty apart: a type at
''' 440, five parameters at 470 to 590, and a bitmask of switches at 620, each offset by the
''' selected slot index. Incoming address/value pairs appear in Slabel0 and Slabel1, and
''' LabelA_TextChanged routes them into the matching scrollbar, text box or switch, using the slot's
''' type to choose which controls are enabled. User edits go out through WriteControl with the read
''' address plus a second address 210 higher (650 onward). The shared Nowrite flag keeps controls
''' that are updated from incoming values from writing back. Clicking a slot button moves the
''' Ondat/Offdat calls from the old index to the new one.
''' </summary>
Public Class FrmPreselezioni

    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim Nowrite As Boolean = True
    Dim Prima As Boolean
    ''' <summary>
    ''' Selected slot, 0 to 29, parsed from the clicked TextBox3_n name and added to every block
    ''' base address.
    ''' </summary>
    Dim Indice As Byte
    ''' <summary>
    ''' Row used for MessaggiLingue.Matrice lookups; set in InitMessaggi.
    ''' </summary>
    Dim ThisForm As Byte


    Private Sub FrmPreselezioni_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Offdat is called for all seven blocks of every slot (7 × 30 addresses) plus 6267, so the
        ' addresses of whichever slot was last selected are always covered.
        Seriale.Offdat(6267)
        For y As Byte = 0 To 29
            Seriale.Offdat(440 + y)
            Seriale.Offdat(470 + y)
            Seriale.Offdat(500 + y)
            Seriale.Offdat(530 + y)
            Seriale.Offdat(560 + y)
            Seriale.Offdat(590 + y)
            Seriale.Offdat(620 + y)
        Next
    End Sub

    Private Sub FrmPreselezioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----------------------------------------------------------------
        'Mimetizzo il Tasto con il Client
        AxiSwitchToggleX1_0.Width = 40
        AxiSwitchToggleX1_0.Height = 24
        AxiSwitchToggleX1_1.Width = 40
        AxiSwitchToggleX1_1.Height = 24
        AxiSwitchToggleX1_2.Width = 40
        AxiSwitchToggleX1_2.Height = 24
        '-----------------------------------------------------------------
        'Inizializza Var
        CheckForIllegalCrossThreadCalls = False
        '-----------------------------------------------------------------
        TextBox3_0.BackColor = System.Drawing.Color.GreenYellow
        ' Only the type address of slot 0 is passed to Ondat here, matching the default Indice of
        ' 0 and the highlighted TextBox3_0; the type reply handled in LabelA_TextChanged then
        ' calls Ondat for the other six addresses of the slot.
        Seriale.Ondat(6267)  'Select Preselezioni
        Seriale.Ondat(440)
        '-----------------------------------------------------------------
        'Parametri Lingua
        InitMessaggi()
        Me.TopMost = True
    End Sub

  
    Public Sub InitMessaggi()
        ' The controls are added in a fixed order and the whole collection is passed to
        ' VisualizzaMessaggi, so reordering or inserting entries changes which text each control
        ' gets.
        Dim Tasti As New Collection

        Tasti.Add(GroupBox2)            'Preselezioni_GroupBox2
        Tasti.Add(GroupBox1)            'Preselezioni_GroupBox1
        Tasti.Add(Label1_0)             'Preselezioni_Label1_0
        Tasti.Add(Label1_1)             'Preselezioni_Label1_1
        Tasti.Add(Label1_9)             'Preselezioni_Label1_9
        Tasti.Add(Label1_2)             'Preselezioni_Label1_2
        Tasti.Add(Label1_3)             'Preselezioni_Label1_3
        Tasti.Add(Label1_4)             'Preselezioni_Label1_4
        Tasti.Add(Label1_5)             'Preselezioni_Label1_5
        Tasti.Add(GroupBox3)            'Preselezioni_GroupBox3
        Tasti.Add(Label1_6)             'Preselezioni_Label1_6
        Tasti.Add(Label1_7)             'Preselezioni_Label1_7
        Tasti.Add(Label1_8)             'Preselezioni_Label1_8
        Tasti.Add(Label2_12)            'Preselezioni_Label2_12
        Tasti.Add(Label2_11)            'Preselezioni_Label2_11
        MessaggiLingue.VisualizzaMessaggi(Tasti, MessaggiLingue.Titolo(Me))
        ' Must be set before a type value is shown, because the group title in LabelA_TextChanged
        ' reads Matrice rows through it.
        ThisForm = MessaggiLingue.NumForm(Me)
    End Sub



    ''' <summary>
    ''' Slabel0 carries the address and Slabel1 the value; the address range decides which block,
    ''' and therefore which control, the value belongs to.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Counts handled updates; on the eighth call GroupBox1 and GroupBox2 are enabled once,
        ' after which y stays at 8. Calls that exit early are not counted.
        Static y As Byte
        If sender.Enabled = False Then Exit Sub
        ' Raised while controls are set from incoming data so their ValueChanged and OnChange
        ' handlers do not send the same value back.
        Nowrite = True
        Dim A As Long = Val(Slabel0.Text)
        Dim B As Long = Val(Slabel1.Text)
        Select Case A
            Case 440 To 469 'Tipo Preselezione
                ' An out-of-range type clears Nowrite before leaving, so user input is not left
                ' blocked.
                If B > HScrollBar1_0.Maximum Then Nowrite = False : Exit Sub
                EditControl(TextBox1_0, HScrollBar1_0, B, False, False)
                GroupBox1.Text = ""
                ' Titles sit at row offsets 3 and 17 from the type, e.g. type 4 reads entries 7
                ' and 21.
                GroupBox1.Text = MessaggiLingue.Matrice(ThisForm, B + 3) & " - " & MessaggiLingue.Matrice(ThisForm, B + 17)
                Seriale.Ondat(470 + Indice)
                Seriale.Ondat(500 + Indice)
                Seriale.Ondat(530 + Indice)
                Seriale.Ondat(560 + Indice)
                Seriale.Ondat(590 + Indice)
                Seriale.Ondat(620 + Indice)
                ' Everything is disabled first, and the Select below re-enables only the fields
                ' that the type uses.
                For Each ctrl As Control In GroupBox1.Controls
                    ctrl.Enabled = False
                Next
                For Each ctrl As Control In GroupBox3.Controls
                    ctrl.Enabled = False
                Next
                TextBox1_0.Enabled = True
                HScrollBar1_0.Enabled = True
                Label1_0.Enabled = True
                ' Type 1 uses parameter 1; type 4 uses parameters 1 to 3 and switches 0 and 2;
                ' type 5 uses only parameter 9; type 6 uses parameters 1 to 5 and switches 0 and
                ' 1; types 0, 2, 3 and above 6 leave only the type control enabled.
                Select Case B
                    Case 1 To 6
                        Select Case B
                            Case 1
                                TextBox1_1.Enabled = True
                                HScrollBar1_1.Enabled = True
                                Label1_1.Enabled = True
                            Case 4
                                TextBox1_1.Enabled = True
                                HScrollBar1_1.Enabled = True
                                Label1_1.Enabled = True
                                TextBox1_2.Enabled = True
                                HScrollBar1_2.Enabled = True
                                Label1_2.Enabled = True
                                TextBox1_3.Enabled = True
                                HScrollBar1_3.Enabled = True
                                Label1_3.Enabled = True
                                GroupBox3.Enabled = True
                                Label2_11.Enabled = True
                                Label2_12.Enabled = True
                                AxiSwitchToggleX1_0.Enabled = True
                                Label1_6.Enabled = True
                                AxiSwitchToggleX1_2.Enabled = True
                                Label1_8.Enabled = True
                            Case 5
                                TextBox1_9.Enabled = True
                                HScrollBar1_9.Enabled = True
                                Label1_9.Enabled = True
                            Case 6
                                TextBox1_1.Enabled = True
                                HScrollBar1_1.Enabled = True
                                Label1_1.Enabled = True
                                TextBox1_2.Enabled = True
                                HScrollBar1_2.Enabled = True
                                Label1_2.Enabled = True
                                TextBox1_3.Enabled = True
                                HScrollBar1_3.Enabled = True
                                Label1_3.Enabled = True
                                TextBox1_4.Enabled = True
                                HScrollBar1_4.Enabled = True
                                Label1_4.Enabled = True
                                TextBox1_5.Enabled = True
                                HScrollBar1_5.Enabled = True
                                Label1_5.Enabled = True
                                GroupBox3.Enabled = True
                                Label2_11.Enabled = True
                                Label2_12.Enabled = True
                                AxiSwitchToggleX1_0.Enabled = True
                                Label1_6.Enabled = True
                                AxiSwitchToggleX1_1.Enabled = True
                                Label1_7.Enabled = True
                            Case 2, 3
                        End Select
                End Select
            Case 470 To 499
                ' The 470 block is shared: for type 5 it feeds parameter 9 unchanged, otherwise
                ' parameter 1.
                If HScrollBar1_0.Value <> 5 Then
                    If B > HScrollBar1_1.Maximum Then
                        TextBox1_1.Text = ""
                    Else
                        ' Parameter 1 is shown one higher than stored, e.g. a stored 0 displays as
                        ' 1; the write in Preselezioni_ValueChanged subtracts it again.
                        EditControl(TextBox1_1, HScrollBar1_1, B + 1, False, False)
                    End If
                Else
                    EditControl(TextBox1_9, HScrollBar1_9, B, False, False)
                End If

            Case 500 To 529
                ' Values above the scrollbar Maximum are ignored, leaving the previous value on
                ' screen.
                If B <= HScrollBar1_2.Maximum Then EditControl(TextBox1_2, HScrollBar1_2, B, True, False)
            Case 530 To 559
                If B <= HScrollBar1_3.Maximum Then EditControl(TextBox1_3, HScrollBar1_3, B, True, False)
            Case 560 To 589
                If B <= HScrollBar1_4.Maximum Then EditControl(TextBox1_4, HScrollBar1_4, B, True, False)
            Case 590 To 619
                If B <= HScrollBar1_5.Maximum Then EditControl(TextBox1_5, HScrollBar1_5, B, True, False)
            Case 620 To 649
                ' The switches are read only for types 4 and 6, the only types that enable them.
                If HScrollBar1_0.Value = 4 OrElse HScrollBar1_0.Value = 6 Then
                    ABIPRES = B
                    ' Bits 0, 1 and 2 drive switches 0, 1 and 2, e.g. B = 5 turns on switches 0
                    ' and 2 and turns off switch 1.
                    If B And 1 Then AxiSwitchToggleX1_0.Active = True Else AxiSwitchToggleX1_0.Active = False
                    If B And 2 Then AxiSwitchToggleX1_1.Active = True Else AxiSwitchToggleX1_1.Active = False
                    If B And 4 Then AxiSwitchToggleX1_2.Active = True Else AxiSwitchToggleX1_2.Active = False
                End If

            Case 6267       'Prestrozion
                ' Address 6267 sets the upper limit of parameter 1; a current value above the new
                ' limit is cleared and the scrollbar is clamped to it, while an empty enabled
                ' field is filled with the limit.
                HScrollBar1_1.Maximum = B
                If Val(TextBox1_1.Text) > B Then
                    TextBox1_1.Text = ""
                    HScrollBar1_1.Value = B
                ElseIf TextBox1_1.Text = "" AndAlso TextBox1_1.Enabled = True Then
                    TextBox1_1.Text = B
                End If
        End Select
        ' After the first handled update, user changes start being written.
        Nowrite = False
        ' Groups stay disabled until enough values have come in to fill the form.
        If y = 7 Then
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            y += 1
        ElseIf y < 7 Then
            y += 1
        End If
    End Sub

    Private Sub Preselezioni_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged
        ' Suppresses writes caused by LabelA_TextChanged and by control setup before the first
        ' value arrives.
        If Nowrite Then Exit Sub
        Valore = sender.Value
        Nome = sender.Name
        ' Takes the text after the underscore, e.g. "HScrollBar1_3" gives "3", which picks the
        ' block below.
        Dim stato As String = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        Select Case stato
            Case 0
                NAdd = 440 + Indice
                NAddR = 650 + Indice
            Case 1
                NAdd = 470 + Indice
                NAddR = 680 + Indice
            Case 2
                NAdd = 500 + Indice
                NAddR = 710 + Indice
            Case 3
                NAdd = 530 + Indice
                NAddR = 740 + Indice
            Case 4
                NAdd = 560 + Indice
                NAddR = 770 + Indice
            Case 5
                NAdd = 590 + Indice
                NAddR = 800 + Indice
            ' Parameter 9 shares the 470/680 addresses with parameter 1 but is written without the
            ' minus-one offset, since only suffix 1 takes that branch.
            Case 9
                NAdd = 470 + Indice
                NAddR = 680 + Indice
        End Select
        If stato = 1 Then
            WriteControl(NAdd, NAddR, Valore - 1)
        Else
            WriteControl(NAdd, NAddR, Valore)
        End If
    End Sub

    ''' <summary>
    ''' Each switch's name suffix (0, 1 or 2) is its bit in ABIPRES; the whole mask is written, so
    ''' ABIPRES must already hold the slot's current bits from the 620 block.
    ''' </summary>
    Private Sub Abilitazioni_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX1_2.OnChange, AxiSwitchToggleX1_0.OnChange, AxiSwitchToggleX1_1.OnChange
        If Nowrite Then Exit Sub
        Nome = sender.Name
        Dim Val As Boolean = sender.Active
        Dim TempVal As Integer = CInt(Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_")))
        If Val Then
            ' E.g. ABIPRES = 1 and switch _2 turned on gives 1 Or 4 = 5; turning switch _0 off
            ' then gives 4.
            ABIPRES = ABIPRES Or 2 ^ TempVal
        Else
            ABIPRES = ABIPRES And (Not 2 ^ TempVal)
        End If
        NAdd = 620 + Indice
        NAddR = 830 + Indice
        WriteControl(NAdd, NAddR, ABIPRES)    'Inizializza la Preselezione
    End Sub

    Private Sub Preselezioni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3_19.Click, TextBox3_18.Click, TextBox3_29.Click, TextBox3_28.Click, TextBox3_27.Click, TextBox3_26.Click, TextBox3_25.Click, TextBox3_24.Click, TextBox3_23.Click, TextBox3_22.Click, TextBox3_21.Click, TextBox3_20.Click, TextBox3_8.Click, TextBox3_17.Click, TextBox3_16.Click, TextBox3_15.Click, TextBox3_14.Click, TextBox3_13.Click, TextBox3_12.Click, TextBox3_11.Click, TextBox3_10.Click, TextBox3_9.Click, TextBox3_3.Click, TextBox3_2.Click, TextBox3_1.Click, TextBox3_0.Click, TextBox3_7.Click, TextBox3_6.Click, TextBox3_5.Click, TextBox3_4.Click
        ' Clicks are ignored until the first incoming value clears Nowrite.
        If Nowrite Then Exit Sub
        For Each tasto As Control In GroupBox2.Controls
            tasto.BackColor = SystemColors.Control
        Next
        Nome = sender.Name
        ' Calls Offdat for the seven addresses of the previous slot before Indice changes, because
        ' afterwards the old offset is lost.
        For k As Integer = 0 To 6
            Seriale.Offdat(440 + 30 * k + Indice)
        Next
        ' Slot number from the name suffix, e.g. "TextBox3_12" selects slot 12.
        Indice = CInt(Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_")))
        sender.BackColor = Color.GreenYellow
        ' Only the new type address is passed to Ondat; its reply calls Ondat for the rest of the
        ' slot through LabelA_TextChanged.
        Seriale.Ondat(440 + Indice)
    End Sub

 
End Class
