' Configuration form that reads parameter groups 0, 1 and 9 once the link is not busy, fills its
' controls from the cached ListVal values, and writes each later user change back. Load attaches
' it to the MDI parent, applies the language labels and starts Timer1. The timer's first idle tick
' does the single load and then clears OnInit, the flag that stops handlers from writing while
' values or limits are set by code. Several settings are packed as bit masks in abi1 to abi6,
' which handlers update one bit at a time before writing the whole value back.
Imports ObsaRa.ReadWrite
Partial Public Class FrmConf
    Inherits System.Windows.Forms.Form
    Implements Upgradable

    Private Sub FrmConf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True

    End Sub
    Public Sub InitMessaggi()

        AggiornaLabel(Me) 'Faccio il cambiamento delle lingue

    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' While busy, the tick returns with the timer still enabled, so the load is retried on the
        ' next tick.
        If busy Then Return

        ' Disabled before reading so the load runs only once.
        Timer1.Enabled = False
        ' AndAlso stops at the first failed group, so later groups are not read and the whole form
        ' is disabled.
        If Routine.ReadGroup(0, True) AndAlso Routine.ReadGroup(1, True) AndAlso Routine.ReadGroup(9, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' Cleared on success and on failure alike, so from here on every user edit is written.
        OnInit = False

    End Sub
    ''' <summary>
    ''' Enables or disables every top-level control; when enabling, GroupBox6 follows CheckBox9 just
    ''' as it does in the checkbox handler.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)

        Dim ctr As Control
        For Each ctr In Controls
            ctr.Enabled = flag
        Next
        If flag Then
            GroupBox6.Enabled = CheckBox9.Checked
        End If

    End Sub
    ''' <summary>
    ''' UntilR is the count of active rows: for 3, rows 1 and 2 are enabled and rows 3 to 5
    ''' disabled, while this branch leaves row 0 untouched; any value above 6 enables rows 0 to 5.
    ''' </summary>
    Private Sub EnabRow(ByVal UntilR As Byte)

        Dim i As Byte
        If UntilR <= 6 Then
            For i = 1 To CByte(UntilR - 1)
                CtrPolvere1(i).Enabled = True
                CtrPolvere2(i).Enabled = True
                CtrPolvere3(i).Enabled = True
                CtrMixer(i).Enabled = True
            Next
            For i = UntilR To 5
                CtrPolvere1(i).Enabled = False
                CtrPolvere2(i).Enabled = False
                CtrPolvere3(i).Enabled = False
                CtrMixer(i).Enabled = False
            Next
        Else
            For i = 0 To 5
                CtrPolvere1(i).Enabled = True
                CtrPolvere2(i).Enabled = True
                CtrPolvere3(i).Enabled = True
                CtrMixer(i).Enabled = True
            Next
        End If

    End Sub
    Private Sub loadValues()

        Dim par As Costanti.Par
        Dim ctr As Object

        ' Each entry in ListPar pushes its cached value into its control through setNumeric.
        For Each par In ListPar
            setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next

        ' Rows are enabled only after FullCtr31 has received its loaded value.
        EnabRow(CByte(FullCtr31.Value))

        ' Bits of group 0 parameter 0 map to CheckBox9 (1), CheckBox1 (2), CheckBox7 (4),
        ' CheckBox8 (8), CheckBox4 (16) and CheckBox2 (32); for example 5 checks CheckBox9 and
        ' CheckBox7 only.
        abi1 = CByte(ListVal(0, 0))
        'Abilitazioni
        If (abi1 And 1) Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If (abi1 And 2) Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If (abi1 And 4) Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If (abi1 And 8) Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If (abi1 And 16) Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If (abi1 And 32) Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If

        ' Bits 1 and 2 become the 0 or 1 positions of TrackBar1 and TrackBar2.
        abi2 = CByte(ListVal(0, 1))
        If (abi2 And 1) Then
            TrackBar1.Value = 1
        Else
            TrackBar1.Value = 0
        End If
        If (abi2 And 2) Then
            TrackBar2.Value = 1
        Else
            TrackBar2.Value = 0
        End If

        ' Only bit 256 is shown on screen, but the full value is kept in abi3 so the other bits
        ' are written back unchanged.
        abi3 = CInt(ListVal(9, 3))
        If (abi3 And 256L) Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If

        ' A stored mode above the TrackBar3 maximum falls back to 0; setting the value runs
        ' Abilitazioni4_ValueChanged, which also reshapes the layout.
        abi4 = CByte(ListVal(0, 58))
        If (abi4 <= TrackBar3.Maximum) Then
            TrackBar3.Value = abi4
        Else
            TrackBar3.Value = 0
        End If

        ' Only 0 and 1 are accepted; any other stored value shows as 0.
        abi5 = CByte(ListVal(0, 75))
        If (abi5 < 2) Then
            TrackBar4.Value = abi5
        Else
            TrackBar4.Value = 0
        End If

        abi6 = CByte(ListVal(0, 52))
        If (abi6 And 1) Then
            CheckBoxT_0.Checked = True
        Else
            CheckBoxT_0.Checked = False
        End If

        ' If the stored index is rejected by DomainUpDown1, the Catch falls back to index 0.
        Try
            DomainUpDown1.SelectedIndex = ListVal(0, 51)
            ' Index 1 disables every FullCtr in GroupBox12 except FullCtr47, FullCtr48 and
            ' FullCtr50, and enables Label68 and FullCtr61, as DomainUpDown1_TextChanged does.
            If DomainUpDown1.SelectedIndex = 1 Then
                For Each ctr In GroupBox12.Controls
                    If TypeOf ctr Is FullCtr Then
                        If ctr.name <> "FullCtr47" AndAlso ctr.name <> "FullCtr50" AndAlso ctr.name <> "FullCtr48" Then
                            ctr.enabled = False
                        End If
                    End If
                Next
                Label68.Enabled = True
                FullCtr61.Enabled = True
            End If
        Catch
            DomainUpDown1.SelectedIndex = 0
        End Try

    End Sub
    ''' <summary>
    ''' Only group 0 parameter 1 is handled: the abi2 cache is refreshed without moving the
    ''' trackbars, so the next trackbar change merges its bit into the new value.
    ''' </summary>
    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati

        Select Case Gruppo
            Case 0
                Select Case IDPar
                    Case 1
                        abi2 = ListVal(0, 1)
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' The previous OnInit is saved so that SetMax calls, which may change the dependent controls,
    ''' do not write those controls, and the previous state is then restored.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim par As Costanti.Par
        Dim initStt As Boolean = OnInit

        If sender.name = FullCtr31.Name Then
            EnabRow(sender.value)

        ElseIf sender.name = FullCtr32.Name Then
            'Numero Bombole
            OnInit = True
            Dim i As Byte
            For i = 0 To 5
                CtrMixer(i).SetMax(sender.value)
            Next
            OnInit = initStt

        ElseIf sender.name = FullCtr33.Name Then
            'Numero Gruppi Polvere
            OnInit = True
            Dim i As Byte
            For i = 0 To 5
                CtrPolvere1(i).SetMax(sender.value)
                CtrPolvere2(i).SetMax(sender.value)
                CtrPolvere3(i).SetMax(sender.value)
            Next
            FullCtr34.SetMax(sender.value)
            OnInit = initStt
        End If

        ' Outside initialization, the sender's own Par entry is found and its value is written.
        If OnInit Then Return

        par = getPar(ListPar, sender)
        writeNumeric(par.Controllo, par.Gruppo, par.IDPar)

    End Sub
    ''' <summary>
    ''' Each checkbox sets or clears its own bit, then the whole byte goes to group 0 parameter 0;
    ''' for example abi1 = 5 with CheckBox7 cleared gives 5 And Not 4 = 1.
    ''' </summary>
    Private Sub Abilitazioni1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged, _
    CheckBox1.CheckedChanged, CheckBox4.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged

        If OnInit Then Return
        Select Case sender.name
            Case CheckBox9.Name
                If sender.checked Then
                    abi1 = abi1 Or 1
                Else
                    abi1 = abi1 And Not 1
                End If
                ' GroupBox6 is usable only while CheckBox9 is checked.
                GroupBox6.Enabled = sender.checked

            Case CheckBox1.Name
                If sender.checked Then
                    abi1 = abi1 Or 2
                Else
                    abi1 = abi1 And Not 2
                End If
            Case CheckBox7.Name
                If sender.checked Then
                    abi1 = abi1 Or 4
                Else
                    abi1 = abi1 And Not 4
                End If
            Case CheckBox8.Name
                If sender.checked Then
                    abi1 = abi1 Or 8
                Else
                    abi1 = abi1 And Not 8
                End If
            Case CheckBox4.Name
                If sender.checked Then
                    abi1 = abi1 Or 16
                Else
                    abi1 = abi1 And Not 16
                End If
            Case CheckBox2.Name
                If sender.checked Then
                    abi1 = abi1 Or 32
                Else
                    abi1 = abi1 And Not 32
                End If
        End Select
        writePar(0, 0, abi1)

    End Sub
    ''' <summary>
    ''' Toggles bit 256 of group 9 parameter 3 and keeps the other bits.
    ''' </summary>
    Private Sub Abilitazioni3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged

        If OnInit Then Return
        Select Case sender.name
            Case CheckBox6.Name
                If sender.checked Then
                    abi3 = abi3 Or 256L
                Else
                    abi3 = abi3 And Not 256L
                End If
        End Select
        writePar(9, 3, abi3)

    End Sub
    ''' <summary>
    ''' A trackbar at position 1 sets its bit and position 0 clears it, then the byte goes to group
    ''' 0 parameter 1.
    ''' </summary>
    Private Sub Abilitazioni2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged, TrackBar2.ValueChanged

        If OnInit Then Return
        Select Case sender.name
            Case TrackBar1.Name
                If sender.value = 1 Then
                    abi2 = abi2 Or 1
                Else
                    abi2 = abi2 And Not 1
                End If
            Case TrackBar2.Name
                If sender.value = 1 Then
                    abi2 = abi2 Or 2
                Else
                    abi2 = abi2 And Not 2
                End If
        End Select
        writePar(0, 1, abi2)

    End Sub
    ''' <summary>
    ''' The layout is applied even during loading and only the write is skipped, so the screen
    ''' always matches the mode; mode 0 leaves the layout as it is.
    ''' </summary>
    Private Sub Abilitazioni4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged

        Dim initStt As Boolean = OnInit

        abi4 = TrackBar3.Value
        Select Case TrackBar3.Value
            Case 1, 2
                ' Modes 1 and 2 cap FullCtr32 at 5 and FullCtr33 at 7, disable FullCtr1,
                ' FullCtr12, FullCtr18, FullCtr24 and FullCtr46 with their labels, and place
                ' FullCtr39 and FullCtr45 on the rows of their labels.
                OnInit = True
                FullCtr32.SetMax(5)
                FullCtr33.SetMax(7)
                OnInit = initStt
                Label73.Visible = False
                Label45.Visible = True
                Label47.Enabled = False
                FullCtr46.Enabled = False
                Label1.Enabled = False
                Label12.Enabled = False
                Label18.Enabled = False
                Label24.Enabled = False
                FullCtr1.Enabled = False
                FullCtr12.Enabled = False
                FullCtr18.Enabled = False
                FullCtr24.Enabled = False
                FullCtr39.Top = Label39.Top
                FullCtr45.Top = Label45.Top

            Case 3
                ' Mode 3 raises the caps to 6 and 9, enables those controls and swaps the rows of
                ' FullCtr39 and FullCtr45.
                OnInit = True
                FullCtr32.SetMax(6)
                FullCtr33.SetMax(9)
                OnInit = initStt
                Label73.Visible = True
                Label45.Visible = False
                Label47.Enabled = True
                FullCtr46.Enabled = True
                Label1.Enabled = True
                Label12.Enabled = True
                Label18.Enabled = True
                Label24.Enabled = True
                FullCtr1.Enabled = True
                FullCtr12.Enabled = True
                FullCtr18.Enabled = True
                FullCtr24.Enabled = True
                FullCtr39.Top = Label45.Top
                FullCtr45.Top = Label39.Top
        End Select
        If OnInit Then Return
        writePar(0, 58, abi4)

    End Sub
    Private Sub Abilitazioni5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar4.ValueChanged

        If OnInit Then Return
        abi5 = TrackBar4.Value
        writePar(0, 75, abi5)

    End Sub
    Private Sub AbilitazioniT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxT_0.CheckedChanged

        If OnInit Then Return
        ' The bit index is the name text after its first 10 characters: "CheckBoxT_0" gives 0, so
        ' the mask is 2 ^ 0 = 1.
        Dim bit As Byte = sender.Name.substring(10)

        If sender.checked Then
            abi6 = abi6 Or Math.Pow(2, bit)
        Else
            abi6 = abi6 And Not Math.Pow(2, bit)
        End If
        writePar(0, 52, abi6)

    End Sub
    ''' <summary>
    ''' Has no OnInit check, so the Touch menu item follows the checkbox during loading too.
    ''' </summary>
    Private Sub CheckBoxT_0_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxT_0.CheckStateChanged

        MDIForm.TouchToolStripMenuItem.Enabled = CheckBoxT_0.Checked

    End Sub
    ''' <summary>
    ''' Writes the new index to group 0 parameter 51, then index 1 applies the same restriction as
    ''' loadValues, while any other index enables every FullCtr in GroupBox12 and disables Label68
    ''' and FullCtr61.
    ''' </summary>
    Private Sub DomainUpDown1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.TextChanged

        If OnInit Then Return
        writePar(0, 51, sender.SelectedIndex)

        If DomainUpDown1.SelectedIndex = 1 Then
            Dim ctr As Object
            For Each ctr In GroupBox12.Controls
                If TypeOf ctr Is FullCtr Then
                    If ctr.name <> "FullCtr47" AndAlso ctr.name <> "FullCtr50" AndAlso ctr.name <> "FullCtr48" Then
                        ctr.enabled = False
                    End If
                End If
            Next
            Label68.Enabled = True
            FullCtr61.Enabled = True
        Else
            Dim ctr As Object
            For Each ctr In GroupBox12.Controls
                If TypeOf ctr Is FullCtr Then
                    ctr.enabled = True
                End If
            Next
            Label68.Enabled = False
            FullCtr61.Enabled = False
        End If

    End Sub

End Class
