' Keeps a parameter-editing form in step with index/value pairs that arrive as text in two labels,
' and writes the user's edits back by computed address. LabelA_TextChanged decodes each pair.
' Indices 372 to 2963 form blocks of 54 parameters, and the offset inside a block selects one of
' four things: a four-switch bit mask, two leading fields, or a field in one of three columns of
' seventeen fields. A few fixed indices set scroll limits, lock the first field, gate commands or
' feed SetABi. Column head values drive ControllaMix_Pol, which enables a column's fields by the
' row number parsed from each control's name. HScrollBar_ValueChanged and Abilitazioni_2_OnChange
' rebuild the same addresses from IndexBevanda and pass the new value to WriteControl. The shared
' noWrite flag is raised while decoding so those handlers do not echo loaded values back, and temp
' carries the switch mask between decoding and editing.
Imports System.Drawing
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when either label's text changes, so each pair may be decoded twice, once per label
    ''' update; the work is driven by whatever both labels hold at that moment.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        Dim indice, Valore As Long
        Dim nl As Integer
        Dim conv As Integer

        ' The late-bound Enabled check lets a disabled label act as a switch that stops decoding
        ' without unhooking the handler.
        If sender.Enabled = False Then
            Exit Sub
        End If

        ' Raised before any control is touched, so value changes caused by decoding are ignored by
        ' the write-back handlers.
        noWrite = True

        ' Val gives 0 for empty or non-numeric text, and index 0 matches no branch below, so such
        ' text changes nothing.
        indice = Val(Slabel0.Text)
        Valore = Val(Slabel1.Text)

        ' Example: index 505 gives (505 - 372) Mod 54 = 25, which is column 2 row 5. Indices
        ' outside the block range get -1, which no Case matches.
        If indice < 2964 And indice > 371 Then
            nl = (indice - 372) Mod (54)
        Else
            nl = -1
        End If

        ' Index 71 only sets the three column-head scroll maxima. noWrite must be cleared before
        ' this early exit, or every later user edit would be swallowed.
        If indice = 71 Then
            HScrollBar1_0.Maximum = Valore
            HScrollBar2_0.Maximum = Valore
            HScrollBar3_0.Maximum = Valore
            noWrite = False
            Exit Sub
        ElseIf indice = 2964 Or indice = 2971 Or indice = 2978 Or indice = 2985 Or indice = 2992 Or indice = 2999 Or indice = 3006 Or indice = 3013 Or indice = 3020 Or indice = 3027 Or indice = 3034 Or indice = 3041 Then
            cnt = cnt + 1
            ControlloPre(Valore, indice)
        End If

        ' A nonzero index 3 disables the first leading field. Nothing in this handler enables it
        ' again.
        If indice = 3 Then
            If Valore <> 0 Then
                Label2.Enabled = False
                TextBox0_0.Enabled = False
                HScrollBar0_0.Enabled = False
            End If
        End If

        ' Bit 0x2 of index 4041 turns the command buttons off, and a clear bit turns them back on.
        If indice = 4041 Then
            If (Valore And &H2) Then
                EnableComand(False)
            Else
                EnableComand(True)
            End If
        End If

        Select Case nl

            ' temp keeps this mask so Abilitazioni_2_OnChange can later flip single bits of it.
            ' Bits 0x1, 0x2, 0x4 and 0x10 map to switches 1 to 4, and bit 0x8 is not shown.
            Case 0
                temp = Valore
                If ((temp And &H1) <> 0) Then
                    ENAB_1.Value = 1
                    ENABL_1.Text = "On"
                Else
                    ENAB_1.Value = 0
                    ENABL_1.Text = "Off"
                End If
                If ((temp And &H2) <> 0) Then
                    ENAB_2.Value = 1
                    ENABL_2.Text = "On"
                Else
                    ENAB_2.Value = 0
                    ENABL_2.Text = "Off"
                End If
                If ((temp And &H4) <> 0) Then
                    ENAB_3.Value = 1
                    ENABL_3.Text = "On"
                Else
                    ENAB_3.Value = 0
                    ENABL_3.Text = "Off"
                End If
                If ((temp And &H10) <> 0) Then
                    ENAB_4.Value = 1
                    ENABL_4.Text = "On"
                Else
                    ENAB_4.Value = 0
                    ENABL_4.Text = "Off"
                End If

                ' Switches 2 and 3 stay disabled on 303 and 901 machines; SetABi applies the same
                ' rule.
                If Is303(TipoMacchina) Or Is901(TipoMacchina) Then
                    Label1_36.Enabled = False
                    ENAB_2.Enabled = False
                    ENABL_2.Enabled = False
                    Label1_35.Enabled = False
                    ENAB_3.Enabled = False
                    ENABL_3.Enabled = False
                End If

            ' Slots 1 and 2 are the leading fields, matching the +1 offset for column 0 in
            ' HScrollBar_ValueChanged.
            Case 1
                EditControl(TextBox0_0, HScrollBar0_0, Valore, False)
            Case 2
                EditControl(TextBox0_1, HScrollBar0_1, Valore)
                If Is303(TipoMacchina) Or Is901(TipoMacchina) Then
                    Label4.Enabled = False
                    TextBox0_1.Enabled = False
                    HScrollBar0_1.Enabled = False
                End If
            ' Slot 3 is the head of column 1. Its value decides whether columns 2 and 3 may be
            ' used at all.
            Case 3
                EditControl(TextBox1_0, HScrollBar1_0, Valore, False)
                ' Zero switches off the following columns and forces every field of this column
                ' except the head off.
                If Valore = 0 Then
                    GroupBox2.Enabled = False
                    GroupBox3.Enabled = False
                    ControllaMix_Pol(1, False, True)
                ElseIf (Valore = 1) And (IsExp(TipoMacchina) Or IsMac(TipoMacchina)) Then
                    TextBox1_0.Text = "caffe'"
                    ControllaMix_Pol(1, False, False)
                    GroupBox2.Enabled = True
                    ' Column 3 is enabled only while column 2's head text is not "0", so each
                    ' column depends on the one before it.
                    If TextBox2_0.Text <> "0" Then
                        GroupBox3.Enabled = True
                    End If
                Else
                    ControllaMix_Pol(1, True, False)
                    GroupBox2.Enabled = True
                    If TextBox2_0.Text <> "0" Then
                        GroupBox3.Enabled = True
                    End If
                End If
            ' The fourth EditControl argument depends on IsSol here and for the other second-row
            ' slots 21 and 38.
            Case 4
                If IsSol(TipoMacchina) Then
                    EditControl(TextBox1_1, HScrollBar1_1, Valore)
                Else
                    EditControl(TextBox1_1, HScrollBar1_1, Valore, False)
                End If
            ' Slots 4 to 19 are rows 2 to 16 of column 1: row = slot - 3.
            Case 5
                EditControl(TextBox1_2, HScrollBar1_2, Valore)
            Case 6
                EditControl(TextBox1_3, HScrollBar1_3, Valore)
            Case 7
                EditControl(TextBox1_4, HScrollBar1_4, Valore)
            Case 8
                EditControl(TextBox1_5, HScrollBar1_5, Valore)
            Case 9
                EditControl(TextBox1_6, HScrollBar1_6, Valore)
            Case 10
                EditControl(TextBox1_7, HScrollBar1_7, Valore)
            Case 11
                EditControl(TextBox1_8, HScrollBar1_8, Valore)
            Case 12
                EditControl(TextBox1_9, HScrollBar1_9, Valore)
            Case 13
                EditControl(TextBox1_10, HScrollBar1_10, Valore)
            Case 14
                EditControl(TextBox1_11, HScrollBar1_11, Valore)
            Case 15
                EditControl(TextBox1_12, HScrollBar1_12, Valore)
            Case 16
                EditControl(TextBox1_13, HScrollBar1_13, Valore)
            Case 17
                EditControl(TextBox1_14, HScrollBar1_14, Valore)
            Case 18
                EditControl(TextBox1_15, HScrollBar1_15, Valore)
            Case 19
                EditControl(TextBox1_16, HScrollBar1_16, Valore)
            ' Slot 20 is the head of column 2, the +20 offset in HScrollBar_ValueChanged. Zero
            ' here switches off column 3.
            Case 20
                EditControl(TextBox2_0, HScrollBar2_0, Valore, False)
                If Valore = 0 Then
                    GroupBox3.Enabled = False
                    ControllaMix_Pol(2, False, True)
                ElseIf (Valore = 1) And (IsExp(TipoMacchina) Or IsMac(TipoMacchina)) Then
                    TextBox2_0.Text = "caffe'"
                    ControllaMix_Pol(2, False, False)
                    GroupBox3.Enabled = True
                Else
                    ControllaMix_Pol(2, True, False)
                    GroupBox3.Enabled = True
                End If
            Case 21
                If IsSol(TipoMacchina) Then
                    EditControl(TextBox2_1, HScrollBar2_1, Valore)
                Else
                    EditControl(TextBox2_1, HScrollBar2_1, Valore, False)
                End If
            ' Slots 22 to 36 are column 2 rows: row = slot - 20.
            Case 22
                EditControl(TextBox2_2, HScrollBar2_2, Valore)
            Case 23
                EditControl(TextBox2_3, HScrollBar2_3, Valore)
            Case 24
                EditControl(TextBox2_4, HScrollBar2_4, Valore)
            Case 25
                EditControl(TextBox2_5, HScrollBar2_5, Valore)
            Case 26
                EditControl(TextBox2_6, HScrollBar2_6, Valore)
            Case 27
                EditControl(TextBox2_7, HScrollBar2_7, Valore)
            Case 28
                EditControl(TextBox2_8, HScrollBar2_8, Valore)
            Case 29
                EditControl(TextBox2_9, HScrollBar2_9, Valore)
            Case 30
                EditControl(TextBox2_10, HScrollBar2_10, Valore)
            Case 31
                EditControl(TextBox2_11, HScrollBar2_11, Valore)
            Case 32
                EditControl(TextBox2_12, HScrollBar2_12, Valore)
            Case 33
                EditControl(TextBox2_13, HScrollBar2_13, Valore)
            Case 34
                EditControl(TextBox2_14, HScrollBar2_14, Valore)
            Case 35
                EditControl(TextBox2_15, HScrollBar2_15, Valore)
            Case 36
                EditControl(TextBox2_16, HScrollBar2_16, Valore)
            ' Slot 37 is the head of column 3, the last column, so no other group box depends on
            ' it.
            Case 37
                EditControl(TextBox3_0, HScrollBar3_0, Valore, False)
                If Valore = 0 Then
                    ControllaMix_Pol(3, False, True)
                ElseIf (Valore = 1) And (IsExp(TipoMacchina) Or IsMac(TipoMacchina)) Then
                    TextBox3_0.Text = "caffe'"
                    ControllaMix_Pol(3, False, False)
                Else
                    ControllaMix_Pol(3, True, False)
                End If
            Case 38
                If IsSol(TipoMacchina) Then
                    EditControl(TextBox3_1, HScrollBar3_1, Valore)
                Else
                    EditControl(TextBox3_1, HScrollBar3_1, Valore, False)
                End If
            ' Slots 39 to 53 are column 3 rows: row = slot - 37.
            Case 39
                EditControl(TextBox3_2, HScrollBar3_2, Valore)
            Case 40
                EditControl(TextBox3_3, HScrollBar3_3, Valore)
            Case 41
                EditControl(TextBox3_4, HScrollBar3_4, Valore)
            Case 42
                EditControl(TextBox3_5, HScrollBar3_5, Valore)
            Case 43
                EditControl(TextBox3_6, HScrollBar3_6, Valore)
            Case 44
                EditControl(TextBox3_7, HScrollBar3_7, Valore)
            Case 45
                EditControl(TextBox3_8, HScrollBar3_8, Valore)
            Case 46
                EditControl(TextBox3_9, HScrollBar3_9, Valore)
            Case 47
                EditControl(TextBox3_10, HScrollBar3_10, Valore)
            Case 48
                EditControl(TextBox3_11, HScrollBar3_11, Valore)
            Case 49
                EditControl(TextBox3_12, HScrollBar3_12, Valore)
            Case 50
                EditControl(TextBox3_13, HScrollBar3_13, Valore)
            Case 51
                EditControl(TextBox3_14, HScrollBar3_14, Valore)
            Case 52
                EditControl(TextBox3_15, HScrollBar3_15, Valore)
            ' Slot 53 is the last one of a block, so EnableALL runs once the whole block has been
            ' loaded.
            Case 53
                EditControl(TextBox3_16, HScrollBar3_16, Valore)
                EnableALL()

        End Select

        ' Indices 83 and 84 store ABI1 and ABI2, and SetABi recomputes from both. Until both have
        ' arrived, the other one keeps its earlier value.
        If indice = 83 Then
            ABI1 = Valore
            SetABi()
        End If
        If indice = 84 Then
            ABI2 = Valore
            SetABi()
        End If


        ' Cleared only after all decoding is done, so user changes are written again from here on.
        noWrite = False

    End Sub

    ''' <summary>
    ''' Sets whether switches 2 and 3 may be used, from the machine type and the ABI1 and ABI2
    ''' masks. Each switch gets its own GoTo chain of tests.
    ''' </summary>
    Private Sub SetABi()
        ' Switch 2 is locked on 303 or 901, when ABI1 bit 0x1 is clear or when ABI2 bit 0x8 is
        ' set; otherwise it falls to li2.
        If Is303(TipoMacchina) OrElse Is901(TipoMacchina) Then GoTo li1
        If (ABI1 And &H1) = 0 Then GoTo li1 'li1 5(sombra manuale)
        If (ABI2 And &H8) Then GoTo li1
        GoTo li2
' Label1 turns red only when the lock comes from ABI2 bit 0x8.
li1:
        Label1_36.Enabled = False
        ENAB_2.Enabled = False
        ENABL_2.Enabled = False
        If (ABI2 And &H8) Then
            Label1.ForeColor = Color.Red
        Else
            Label1.ForeColor = SystemColors.Control
        End If
        GoTo li3
' Unlocked path; Label1 is reset so an earlier red state does not remain.
li2:
        Label1_36.Enabled = True
        ENAB_2.Enabled = True
        ENABL_2.Enabled = True
        Label1.ForeColor = SystemColors.Control
li3:
        ' Same pattern for switch 3, using bit 0x10 of both ABI1 and ABI2 and Label3 as the
        ' marker.
        If Is303(TipoMacchina) OrElse Is901(TipoMacchina) Then GoTo li4
        If (ABI1 And &H10) = 0 Then GoTo li4  'li1 5(sombra manuale)
        If (ABI2 And &H10) Then GoTo li4
        GoTo li5
li4:
        Label1_35.Enabled = False
        ENAB_3.Enabled = False
        ENABL_3.Enabled = False
        If (ABI2 And &H10) Then
            Label3.ForeColor = Color.Red
        Else
            Label3.ForeColor = SystemColors.Control
        End If
        GoTo li6
li5:
        Label1_35.Enabled = True
        ENAB_3.Enabled = True
        ENABL_3.Enabled = True
        Label3.ForeColor = SystemColors.Control
li6:

    End Sub

    ''' <summary>
    ''' colonna selects a column, acc is the enabled state for its optional rows, and force disables
    ''' all but the head. The arguments are untyped and are used as numbers and booleans.
    ''' </summary>
    Private Sub ControllaMix_Pol(ByVal colonna, ByVal acc, ByVal force)

        ' The fresh containers stay in place when colonna is not 1 to 3, so the loops then find no
        ' controls and nothing changes.
        Dim FOR_GroupBo As GroupBox = New GroupBox
        Dim ind As Integer
        Dim PAN_Panel As Panel = New Panel
        Dim Controllo As Control

        Select Case colonna
            Case 1
                FOR_GroupBo = GroupBox4
                PAN_Panel = Panel1
            Case 2
                FOR_GroupBo = GroupBox2
                PAN_Panel = Panel2
            Case 3
                FOR_GroupBo = GroupBox3
                PAN_Panel = Panel3
        End Select




        ' Branch A covers machines other than 303o and non-FAP Mac: every row above 2 follows acc,
        ' and rows 0 to 2 are left for the final pass.
        If (Not Is303o(TipoMacchina)) And (Not IsMac(TipoMacchina) OrElse Is303FAP(TipoMacchina)) And (Not force) Then
            'A nasconde, 
            For Each Controllo In FOR_GroupBo.Controls
                If TypeOf (Controllo) Is TextBox Then
                    ' "TextBox1_" is nine characters long, so "TextBox2_12" gives row 12. Any
                    ' TextBox here must follow this pattern, or CInt throws.
                    ind = CInt(Controllo.Name.Substring(9))
                    If ind > 2 Then Controllo.Enabled = acc
                End If
            Next

            For Each Controllo In PAN_Panel.Controls
                If TypeOf (Controllo) Is HScrollBar Then
                    ' "HScrollBar1_" is twelve characters long, so the remainder of the name is
                    ' the row number.
                    ind = CInt(Controllo.Name.Substring(12))
                    If ind > 2 Then Controllo.Enabled = acc
                End If
            Next
        End If

        'B nasconde
        If (Is303o(TipoMacchina) Or (IsMac(TipoMacchina) And Not IsMac(TipoMacchina))) And (Not force) Then
            ' Branch B, for 303o machines: rows 3 and 4 and rows above 8 follow acc, and rows 0 to
            ' 2 and 5 to 8 are always enabled.
            For Each Controllo In FOR_GroupBo.Controls
                If TypeOf (Controllo) Is TextBox Then
                    ind = CInt(Controllo.Name.Substring(9))
                    If (ind > 2 And ind < 5) Or ind > 8 Then
                        Controllo.Enabled = acc
                    Else
                        Controllo.Enabled = True
                    End If
                End If
            Next
            For Each Controllo In PAN_Panel.Controls
                If TypeOf (Controllo) Is HScrollBar Then
                    ind = CInt(Controllo.Name.Substring(12))
                    If (ind > 2 And ind < 5) Or ind > 8 Then
                        Controllo.Enabled = acc
                    Else
                        Controllo.Enabled = True
                    End If
                End If
            Next
        End If


        ' Every row except row 0 is disabled, so the head stays editable and the column can be
        ' switched on again.
        If force Then
            'tutto non abilita
            For Each Controllo In FOR_GroupBo.Controls
                If TypeOf (Controllo) Is TextBox Then
                    ind = CInt(Controllo.Name.Substring(9))
                    If ind > 0 Then Controllo.Enabled = False

                End If
            Next
            For Each Controllo In PAN_Panel.Controls
                If TypeOf (Controllo) Is HScrollBar Then
                    ind = CInt(Controllo.Name.Substring(12))
                    If ind > 0 Then Controllo.Enabled = False

                End If
            Next
        End If
        ' Runs after branches A and B, so rows 1 and 2 always end up enabled when not forced,
        ' whatever acc is.
        If Not force Then
            For Each Controllo In FOR_GroupBo.Controls
                If TypeOf (Controllo) Is TextBox Then
                    ind = CInt(Controllo.Name.Substring(9))
                    If ind > 0 And ind < 3 Then
                        Controllo.Enabled = True
                    End If

                End If
            Next
            For Each Controllo In PAN_Panel.Controls
                If TypeOf (Controllo) Is HScrollBar Then
                    ind = CInt(Controllo.Name.Substring(12))
                    If ind > 0 And ind < 3 Then
                        Controllo.Enabled = True
                    End If

                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' Turns a scroll bar's name and value into a parameter address inside the block of the current
    ''' IndexBevanda and writes it.
    ''' </summary>
    Private Sub HScrollBar_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim ind, ncol, nr As Integer
        ' Ignores changes made while LabelA_TextChanged loads values.
        If noWrite Then Exit Sub

        Nome = sender.Name
        Valore = sender.Value
        ' For "HScrollBar2_5", character 10 is the column "2" and everything after character 12 is
        ' the row "5".
        ncol = Nome.substring(10, 1)
        nr = Nome.substring(12, Nome.length - 12)
        ' Example: IndexBevanda 2 and HScrollBar2_5 give 372 + 108 + 5 = 485, and column 2 adds 20
        ' for 505. That is slot 25, the slot LabelA_TextChanged decodes to TextBox2_5.
        ind = 372 + IndexBevanda * 54
        ind = ind + nr

        'colonna su gruppo
        Select Case ncol
            ' The offsets 1, 3, 20 and 37 are the first slots of the leading fields and of columns
            ' 1 to 3 used in the decoding Select.
            Case 0
                NAdd = ind + 1
                NAddR = ind + 1
            Case 1
                NAdd = ind + 3
                NAddR = ind + 3
            Case 2
                NAdd = ind + 20
                NAddR = ind + 20
            Case 3
                NAdd = ind + 37
                NAddR = ind + 37
        End Select

        ' Only NAdd and the value are passed on; the second argument is 0 here.
        WriteControl(NAdd, 0, Valore)
    End Sub


    ''' <summary>
    ''' Flips one bit of the shared temp mask when a switch changes and writes the whole mask to
    ''' slot 0 of the current block.
    ''' </summary>
    Private Sub Abilitazioni_2_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_2.ValueChanged, ENAB_3.ValueChanged, ENAB_4.ValueChanged, ENAB_1.ValueChanged
        Dim nam As Byte
        Dim num As Double


        ' While decoding sets these switches, noWrite is true, so loaded masks are not written
        ' straight back.
        If noWrite Then Exit Sub

        nam = sender.value
        ' "ENAB_" is five characters long, so the rest of the name is the switch number 1 to 4.
        num = Val(sender.name.substring(5))

        ' Bit order follows decoding slot 0: switches 1 to 4 are bits 0x1, 0x2, 0x4 and 0x10.
        ' Example: temp 0x11 with switch 2 turned on becomes 0x13.
        If num = 1 Then
            If nam = 1 Then
                temp = temp Or &H1
            Else
                temp = temp And Not &H1L
            End If

        ElseIf num = 2 Then
            If nam = 1 Then
                temp = temp Or &H2
            Else
                temp = temp And Not &H2L
            End If

        ElseIf num = 3 Then
            If nam = 1 Then
                temp = temp Or &H4
            Else
                temp = temp And Not &H4L
            End If

        ElseIf num = 4 Then
            If nam = 1 Then
                temp = temp Or &H10
            Else
                temp = temp And Not &H10L
            End If


        End If

        ' Slot 0 of the block is the mask address, the same address that LabelA_TextChanged reads
        ' into temp.
        NAdd = 372 + IndexBevanda * 54
        NAddR = 372 + IndexBevanda * 54
        WriteControl(NAdd, NAddR, temp)
    End Sub


End Class
