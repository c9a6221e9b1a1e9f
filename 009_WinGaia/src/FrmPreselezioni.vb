''' <summary>
''' Edits numbered preselections stored on the device as seven consecutive serial addresses each.
''' Choosing a button in FlowLayoutPanel1 requests that preselection's seven addresses in a first
''' block starting at 2964 and in a matching block starting at 3048. Replies arrive as an
''' address/value pair in Slabel0 and Slabel1 and are spread onto the combo box, the scroll bars and
''' the on/off control. User edits go back through WriteControl with the addresses at the same
''' offset in both blocks. Nowrite stops reply-driven control updates from being written back, and
''' the editing boxes stay disabled until five field replies have been counted.
''' </summary>
Public Class FrmPreselezioni

    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private Nowrite As Boolean = True
    Dim Indice As Byte
    ''' <summary>
    ''' Zero-based Tag of the chosen button; every address calculation adds seven times this value.
    ''' </summary>
    Dim selezionato As Integer
    Dim mess As New ArrayList
    ''' <summary>
    ''' Last byte received at offset 6, kept so the on/off control can change bit &amp;H2 without
    ''' losing the other bits.
    ''' </summary>
    Dim ABIPRES As Byte

    Private Sub FrmPreselezioni_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Seriale.Offdat(73)
        Seriale.Offdat(77)
        ' 2964..3131 is 168 addresses, both blocks for every button offset, because Button_Click
        ' subscribes without unsubscribing the previous selection.
        For n = 2964 To 3131
            Seriale.Offdat(n)
        Next

    End Sub
    Private Sub FrmPreselezioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Funzioni.modifyHscroll(Me)
        Me.MdiParent = MDIForm
        ' Turns off the Windows Forms check on controls touched from a thread other than the one
        ' that created them, so reply handlers can update this form.
        CheckForIllegalCrossThreadCalls = False
        Seriale.Ondat(73)
        Seriale.Ondat(77)
        InitMessaggi()
        For x = 0 To Me.FlowLayoutPanel1.Controls.Count - 1
            ' Numbers each button from 1 after the shared prefix, and the Tag gives its zero-based
            ' index used in the address math.
            Me.FlowLayoutPanel1.Controls(x).Text = Label_uso_interno.Text & x + 1
            AddHandler Me.FlowLayoutPanel1.Controls(x).Click, AddressOf Button_Click
            Me.FlowLayoutPanel1.Controls(x).Tag = x
        Next
        GroupBox1.Enabled = False
        GroupBox3.Enabled = False
        ' Only the later Is303o test runs for that type, so these two checks together disable
        ' Buttons 9–12 on one type and only 11–12 on the other.
        If Funzioni.Is303(Costanti.TipoMacchina) And Not Funzioni.Is303o(Costanti.TipoMacchina) Then
            Me.Button9.Enabled = False
            Me.Button10.Enabled = False
            Me.Button11.Enabled = False
            Me.Button12.Enabled = False
        End If
        If Funzioni.Is303o(Costanti.TipoMacchina) Then
            Me.Button11.Enabled = False
            Me.Button12.Enabled = False
        End If
        ' Selects the first button at opening so its addresses are requested straight away.
        Button_Click(Button1, Nothing)

    End Sub
    Public Sub InitMessaggi()

        Dim i As Byte
        LingueAndCOM.AggiornaLabel(Me)
        Dim start As Integer = LingueAndCOM.startReturn(Me)


        For i = 0 To 9
            ' Fills the ten combo entries (indexes 0..9) from the language list, twelve entries
            ' past this form's start.
            ComboBox1.Items(i) = Costanti.lista.Item(start + 12 + i)
        Next
        For x = 0 To Me.FlowLayoutPanel1.Controls.Count - 1
            Me.FlowLayoutPanel1.Controls(x).Text = Label_uso_interno.Text & x + 1
        Next
        GroupBox3.Text = Label_uso_interno.Text & selezionato + 1
    End Sub
    ''' <summary>
    ''' Counts field replies for the current selection; Button_Click resets it to 0.
    ''' </summary>
    Dim contatore As Byte
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        ' Holds off the ValueChanged and SelectedIndexChanged write-backs while controls are set
        ' from received data.
        Nowrite = True
        Dim num0 As Long = Val(Slabel0.Text)
        Dim num1 As Long = Val(Slabel1.Text)
        Dim multiplo As Integer
        ' Only replies for the selected button's addresses in the first block (2964..3047) update
        ' the window; each button owns 7
        ' consecutive addresses, so the remainder picks the field, e.g. 2985 is offset 0 of button
        ' 3 (tag 3).
        If num0 > 2963 + selezionato * 7 And num0 < 2971 + selezionato * 7 Then

            multiplo = (num0 - 2964) Mod 7


        Else

            multiplo = -1
        End If
        ' Address 73 supplies the maximum used for most modes, so it must arrive before the
        ' offset-0 reply for that maximum to apply.
        If num0 = 73 Then
            p = num1
        End If
        ' Offsets 3 and 5 have no case, so five offsets (0, 1, 2, 4, 6) feed the counter.
        Select Case multiplo
            Case 0
                ' The combo holds only indexes 0..9, so a larger value shows as index 0.
                If num1 > 9 Then
                    ComboBox1.SelectedIndex = 0
                Else
                    ComboBox1.SelectedIndex = num1
                End If
                ' The mode decides which fields are editable: everything is disabled, then the
                ' fields that mode uses are enabled again.
                For Each c As Control In GroupBox1.Controls
                    c.Enabled = False
                Next
                Label1_0.Enabled = True
                ComboBox1.Enabled = True

                Select Case num1
                    Case 1
                        Label_uso_interno2.Tag = 10
                        TextBox1_1.Enabled = True
                        HScrollBar1_1.Enabled = True
                        HScrollBar1_1.Maximum = p
                        Label1_1.Enabled = True
                    Case 4
                        Label_uso_interno2.Tag = 10
                        HScrollBar1_1.Maximum = p
                        TextBox1_1.Enabled = True
                        HScrollBar1_1.Enabled = True
                        Label1_1.Enabled = True
                        TextBox1_3.Enabled = True
                        HScrollBar1_3.Enabled = True
                        Label1_3.Enabled = True
                    Case 5
                        Label_uso_interno2.Tag = 11
                        TextBox1_1.Enabled = True
                        HScrollBar1_1.Enabled = True
                        Label1_1.Enabled = True
                        ' This mode uses a fixed maximum of 8 or 12 in place of the value received
                        ' at address 73.
                        If Funzioni.Is303(Costanti.TipoMacchina) Then
                            HScrollBar1_1.Maximum = 8
                        Else
                            HScrollBar1_1.Maximum = 12
                        End If
                    Case 6
                        Label_uso_interno2.Tag = 10
                        HScrollBar1_1.Maximum = p
                        TextBox1_1.Enabled = True
                        HScrollBar1_1.Enabled = True
                        Label1_1.Enabled = True
                        TextBox1_3.Enabled = True
                        HScrollBar1_3.Enabled = True
                        Label1_3.Enabled = True
                        TextBox1_4.Enabled = True
                        HScrollBar1_4.Enabled = True
                        Label1_4.Enabled = True
                        Label1_7.Enabled = True
                        ENAB_0.Enabled = True
                        ENABL_0.Enabled = True

                    Case Else
                        Label_uso_interno2.Tag = 10
                End Select
                InitMessaggi()
                Label1_1.Text = Label_uso_interno2.Text
                contatore += 1
            Case 1
                Routine.EditControl(Me.TextBox1_1, Me.HScrollBar1_1, num1, False, False)
                contatore += 1
            Case 2
                ' Values above the scroll bar's Maximum are ignored instead of being shown.
                If num1 <= HScrollBar1_3.Maximum Then Routine.EditControl(Me.TextBox1_3, Me.HScrollBar1_3, num1, True, False)
                contatore += 1
            Case 4
                If num1 <= HScrollBar1_4.Maximum Then Routine.EditControl(Me.TextBox1_4, Me.HScrollBar1_4, num1, True, False)
                contatore += 1
            Case 6
                ABIPRES = num1
                ' Only bit &H2 drives the on/off control, e.g. 3 shows On and 5 shows Off.
                If (num1 And 2) Then
                    ENAB_0.Value = 1
                    ENABL_0.Text = "On"
                Else
                    ENAB_0.Value = 0
                    ENABL_0.Text = "Off"
                End If

                contatore += 1
        End Select
        Nowrite = False
        ' Five replies match the five handled offsets, and at that point the editing boxes are
        ' unlocked.
        If contatore = 5 Then
            contatore = 0

            For Each c As Control In GroupBox2.Controls
                c.Enabled = True
            Next
            GroupBox1.Enabled = True
            GroupBox3.Enabled = True
            GroupBox2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Maximum received from address 73, applied to HScrollBar1_1 in modes 1, 4 and 6.
    ''' </summary>
    Dim p As Integer
    Private Sub Preselezioni_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_1.ValueChanged
        If Nowrite = True Then Exit Sub
        Valore = sender.Value
        ' Drops the 12-character name prefix "HScrollBar1_", leaving 1, 3 or 4 to pick the field.
        Dim c As String = CInt(sender.name.substring(12))

        Select Case c
            Case Is = 1
                ' Scroll bars 1, 3 and 4 map to offsets 1, 2 and 4. The second block sits 84
                ' addresses (12 × 7) after the first, e.g. selection 0 and bar 3 write 2966 and
                ' 3050.
                NAdd = 2965 + selezionato * 7
                NAddR = 3049 + selezionato * 7
            Case Is = 3

                NAdd = 2966 + selezionato * 7
                NAddR = 3050 + selezionato * 7
            Case Is = 4

                NAdd = 2968 + selezionato * 7
                NAddR = 3052 + selezionato * 7
        End Select
        WriteControl(NAdd, NAddR, Valore)
    End Sub
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)




        For Each c In GroupBox2.Controls
            c.Enabled = False
        Next
        contatore = 0
        For x = 0 To Me.FlowLayoutPanel1.Controls.Count - 1
            Me.FlowLayoutPanel1.Controls(x).BackColor = SystemColors.Control
        Next
        ' Highlights only the chosen button, after all buttons are reset to the default colour.
        sender.backcolor = Color.LightSteelBlue
        selezionato = sender.tag
        GroupBox3.Text = sender.text
        Dim i As Integer = 2964 + sender.tag * 7
        Dim r As Integer = 3048 + sender.tag * 7
        ' Requests the selection's seven addresses in both blocks. Their replies then pass through
        ' LabelA_TextChanged.
        For O = 0 To 6
            Seriale.Ondat(i + O)
            Seriale.Ondat(r + O)
        Next

    End Sub
    Private Sub ENAB_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_0.ValueChanged
        If Nowrite = True Then Exit Sub
        Valore = sender.value
        If Valore = 1 Then
            ABIPRES = ABIPRES Or &H2
        Else
            ' &HFD clears only bit &H2, keeping the other bits last received at offset 6.
            ABIPRES = ABIPRES And &HFD
        End If


        NAdd = 2970 + selezionato * 7
        NAddR = 3054 + selezionato * 7
        WriteControl(NAdd, NAddR, ABIPRES)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Nowrite = True Then Exit Sub

        NAdd = 2964 + selezionato * 7
        NAddR = 3048 + selezionato * 7
        ' The combo index is the mode value itself, written at offset 0 of both blocks.
        WriteControl(NAdd, NAddR, Me.ComboBox1.SelectedIndex)
    End Sub
End Class
