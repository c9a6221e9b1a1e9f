' Forwards changes from this form's scroll bars, enable toggles and radio buttons to WriteControl,
' pairing each control with two fixed numbers, and enables or disables controls according to
' TipoMacchina. Every handler first returns when NoWrite is set, then reads the sender's value and
' takes its index from the digits at the end of the control's name, so those names must keep their
' exact format. Handlers work through the class-level fields Valore, Indice, NAdd and NAddR. The
' toggles keep bit masks in ABI1, ABI2 and ABI3, and each change sends the whole mask.
Imports System.IO.Ports
Imports System.Math

Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the five bars HScrollBar2_0 to HScrollBar2_4; the sender's name tells which one
    ''' moved.
    ''' </summary>
    Private Sub PrimaPolvere_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2_0.ValueChanged, _
       HScrollBar2_1.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_4.ValueChanged
        'Prima polvere
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        ' Position 12 is the character after the underscore, so "HScrollBar2_3" gives 3 and Indice
        ' runs 0 to 4; Val turns a non-numeric suffix into 0.
        Indice = Val(sender.name.substring(12))
        ' NAdd covers 21 to 25 and NAddR sits five above it, so index 3 gives 24 and 29.
        NAdd = 21 + Indice
        NAddR = 26 + Indice
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub SecondaPolvere_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar3_0.ValueChanged, _
        HScrollBar3_1.ValueChanged, HScrollBar3_2.ValueChanged, HScrollBar3_3.ValueChanged, HScrollBar3_4.ValueChanged
        'Seconda polvere
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        Indice = Val(sender.name.substring(12))
        ' Same layout shifted by ten: HScrollBar3_2 gives 33 and 38.
        NAdd = 31 + Indice
        NAddR = 36 + Indice
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub TerzaPolvere_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar4_0.ValueChanged, _
    HScrollBar4_1.ValueChanged, HScrollBar4_2.ValueChanged, HScrollBar4_3.ValueChanged, HScrollBar4_4.ValueChanged
        'Terza polvere
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        Indice = Val(sender.name.substring(12))
        ' Shifted by ten again: HScrollBar4_4 gives 45 and 50.
        NAdd = 41 + Indice
        NAddR = 46 + Indice
        WriteControl(NAdd, NAddR, Valore)

    End Sub

    Private Sub Mixer_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar5_0.ValueChanged, _
    HScrollBar5_1.ValueChanged, HScrollBar5_2.ValueChanged, HScrollBar5_3.ValueChanged, HScrollBar5_4.ValueChanged
        'Mixer
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        Indice = Val(sender.name.substring(12))
        ' Continues the ten-step spacing with 51 to 55 and 56 to 60.
        NAdd = 51 + Indice
        NAddR = 56 + Indice
        WriteControl(NAdd, NAddR, Valore)

    End Sub

    Private Sub TempoPausa_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar7_0.ValueChanged, _
    HScrollBar7_1.ValueChanged, HScrollBar7_2.ValueChanged, HScrollBar7_3.ValueChanged, HScrollBar7_4.ValueChanged
        'Tempo Pausa
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        Indice = Val(sender.name.substring(12))
        ' The HScrollBar7 group takes 61 to 65 and 66 to 70, keeping the ten-step spacing even
        ' though the bar digit jumps from 5 to 7.
        NAdd = 61 + Indice
        NAddR = 66 + Indice
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub Configurazioni_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, _
        HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged
        'Configurazioni Abilitazioni
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        Indice = Val(sender.name.substring(12))
        ' Only four bars here, and NAddR is NAdd plus four, so HScrollBar1_2 gives 73 and 77. An
        ' index outside 0 to 3 matches no case and leaves NAdd and NAddR as the previous handler
        ' set them.
        Select Case Indice
            Case 0
                NAdd = 71
                NAddR = 75
            Case 1
                NAdd = 72
                NAddR = 76
            Case 2
                NAdd = 73
                NAddR = 77
            Case 3
                NAdd = 74
                NAddR = 78
        End Select
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub Configurazione_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged, _
      HScrollBar3.ValueChanged
        'Configurazioni 
        If NoWrite Then
            Exit Sub
        End If
        Valore = sender.value
        ' "HScrollBar2" and "HScrollBar3" have no underscore suffix, so the digit at position 10
        ' is the index itself, 2 or 3.
        Indice = Val(sender.name.substring(10))
        Select Case Indice
            Case 2
                NAdd = 79
                NAddR = 81
            Case 3
                NAdd = 80
                NAddR = 82
        End Select
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub Abilitazioni_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ENAB_2.ValueChanged, ENAB_0.ValueChanged, ENAB_1.ValueChanged, ENAB_3.ValueChanged, ENAB_4.ValueChanged, _
                ENAB_12.ValueChanged, ENAB_13.ValueChanged, ENAB_14.ValueChanged, ENAB_5.ValueChanged, ENAB_6.ValueChanged, ENAB_10.ValueChanged
        If NoWrite Then
            Exit Sub
        End If


        ' ss = 1 sets this toggle's bit and any other value clears it.
        Dim ss As Byte = sender.Value
        ' Position 5 skips "ENAB_", so ENAB_13 gives 13.
        Dim numero As Double = Val(sender.name.substring(5))

        ' The bits are not in sequence: toggles 0 to 4 use &H1 to &H10, 10 uses &H40, 12 to 14 use
        ' &H80 to &H200, and 5 uses &H1000. With ABI1 = &H3, turning ENAB_13 on gives &H103 and
        ' turning it off again gives &H3. ENAB_6 is also wired here but matches no case, so it
        ' sends ABI1 unchanged; its bit is kept in ABI2 by the next handler.
        Select Case numero
            Case 0
                If ss = 1 Then
                    ABI1 = ABI1 Or &H1
                Else
                    ABI1 = ABI1 And Not &H1
                End If
            Case 1
                If ss = 1 Then
                    ABI1 = ABI1 Or &H2
                Else
                    ABI1 = ABI1 And Not &H2
                End If
            Case 2
                If ss = 1 Then
                    ABI1 = ABI1 Or &H4
                Else
                    ABI1 = ABI1 And Not &H4
                End If
            Case 3
                If ss = 1 Then
                    ABI1 = ABI1 Or &H8
                Else
                    ABI1 = ABI1 And Not &H8
                End If
            Case 4
                If ss = 1 Then
                    ABI1 = ABI1 Or &H10
                Else
                    ABI1 = ABI1 And Not &H10
                End If
            Case 5
                If ss = 1 Then
                    ABI1 = ABI1 Or &H1000
                Else
                    ABI1 = ABI1 And Not &H1000
                End If
            Case 10
                If ss = 1 Then
                    ABI1 = ABI1 Or &H40
                Else
                    ABI1 = ABI1 And Not &H40
                End If
            Case 12
                If ss = 1 Then
                    ABI1 = ABI1 Or &H80
                Else
                    ABI1 = ABI1 And Not &H80
                End If
            Case 13
                If ss = 1 Then
                    ABI1 = ABI1 Or &H100
                Else
                    ABI1 = ABI1 And Not &H100
                End If
            Case 14
                If ss = 1 Then
                    ABI1 = ABI1 Or &H200
                Else
                    ABI1 = ABI1 And Not &H200
                End If
        End Select

        ' The whole ABI1 word is sent, not only the changed bit, so ABI1 must already hold the
        ' current state of every other toggle in this group.
        NAdd = 83
        NAddR = 85
        WriteControl(NAdd, NAddR, ABI1)

    End Sub

    Private Sub Abilitazioni_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ENAB_6.ValueChanged, ENAB_7.ValueChanged, ENAB_8.ValueChanged, ENAB_11.ValueChanged
        If NoWrite Then
            Exit Sub
        End If


        Dim ss As Byte = sender.value
        Dim numero As Double = Val(sender.name.substring(5))

        ' ENAB_6 to ENAB_8 map to &H8, &H10 and &H20, and ENAB_11 maps to &H400; with ABI2 = 0,
        ' turning ENAB_8 on sends &H20.
        Select Case numero
            Case 6
                If ss = 1 Then
                    ABI2 = ABI2 Or &H8
                Else
                    ABI2 = ABI2 And Not &H8
                End If
            Case 7
                If ss = 1 Then
                    ABI2 = ABI2 Or &H10
                Else
                    ABI2 = ABI2 And Not &H10
                End If
            Case 8
                If ss = 1 Then
                    ABI2 = ABI2 Or &H20
                Else
                    ABI2 = ABI2 And Not &H20
                End If
            Case 11
                If ss = 1 Then
                    ABI2 = ABI2 Or &H400
                Else
                    ABI2 = ABI2 And Not &H400
                End If
        End Select

        NAdd = 84
        NAddR = 86
        WriteControl(NAdd, NAddR, ABI2)

    End Sub

    ''' <summary>
    ''' A single toggle owns bit &amp;H20 of ABI3, and its pair 4024 and 4025 lies outside the low
    ''' range used by the other handlers.
    ''' </summary>
    Private Sub Abilitazioni_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_9.ValueChanged
        If NoWrite Then
            Exit Sub
        End If

        ' No name parsing is needed because ENAB_9 is the only control wired here.
        Dim ss As Byte = sender.value

        If ss = 1 Then
            ABI3 = ABI3 Or &H20
        Else
            ABI3 = ABI3 And Not &H20
        End If

        NAdd = 4024
        NAddR = 4025
        WriteControl(NAdd, NAddR, ABI3)
    End Sub

    Private Sub RadioButtonVista_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton0.CheckedChanged
        If NoWrite Then
            Exit Sub
        End If

        ' Reads which button is checked rather than using the sender, so the value sent is always
        ' the index of the checked button, whichever button raised the event. If none is checked,
        ' nothing is written.
        If RadioButton0.Checked Then
            WriteControl(4901, 4902, 0)
        ElseIf RadioButton1.Checked Then
            WriteControl(4901, 4902, 1)
        ElseIf RadioButton2.Checked Then
            WriteControl(4901, 4902, 2)
        ElseIf RadioButton3.Checked Then
            WriteControl(4901, 4902, 3)
        End If
    End Sub

    ''' <summary>
    ''' Matches each toggle, bar or text box with its label and enables or disables the pair
    ''' together. Type numbers 1, 2, 7, 8 and 11 are tested directly, and IsExp, IsMac, Is911, IsSol
    ''' and Is303o decide the other groups. The checks run in sequence, so a control named in more
    ''' than one check keeps the state set by the last one that touches it.
    ''' </summary>
    Private Sub SetTipoMacchina()
        If TipoMacchina = 1 OrElse TipoMacchina = 2 Then
            ENAB_12.Enabled = True
            Label1.Enabled = True
        Else
            ENAB_12.Enabled = False
            Label1.Enabled = False
        End If
        If TipoMacchina = 7 OrElse TipoMacchina = 8 Then
            ENAB_2.Enabled = True
            Label10.Enabled = True
        Else
            ENAB_2.Enabled = False
            Label10.Enabled = False
        End If
        If IsExp(TipoMacchina) Then
            ENAB_11.Enabled = True
            Label22.Enabled = True
        Else
            ENAB_11.Enabled = False
            Label22.Enabled = False
        End If
        If IsExp(TipoMacchina) OrElse IsMac(TipoMacchina) Then
            HScrollBar2.Enabled = True
            TextBox2.Enabled = True
            HScrollBar3.Enabled = True
            TextBox3.Enabled = True
        Else
            HScrollBar2.Enabled = False
            TextBox2.Enabled = False
            HScrollBar3.Enabled = False
            TextBox3.Enabled = False
        End If
        ' Six toggles and their labels are enabled only for types that pass Is911.
        If Not Is911(TipoMacchina) Then
            ENAB_3.Enabled = False
            Label11.Enabled = False
            ENAB_6.Enabled = False
            Label14.Enabled = False
            ENAB_4.Enabled = False
            Label12.Enabled = False
            ENAB_0.Enabled = False
            Label8.Enabled = False
            ENAB_7.Enabled = False
            Label15.Enabled = False
            ENAB_8.Enabled = False
            Label16.Enabled = False
        Else
            ENAB_3.Enabled = True
            Label11.Enabled = True
            ENAB_6.Enabled = True
            Label14.Enabled = True
            ENAB_4.Enabled = True
            Label12.Enabled = True
            ENAB_0.Enabled = True
            Label8.Enabled = True
            ENAB_7.Enabled = True
            Label15.Enabled = True
            ENAB_8.Enabled = True
            Label16.Enabled = True
        End If
        If IsSol(TipoMacchina) Then
            ENAB_9.Enabled = True
            Label5.Enabled = True
        Else
            ENAB_9.Enabled = False
            Label5.Enabled = False
        End If
        ' Or evaluates all three functions every time, unlike OrElse in the checks above.
        If IsExp(TipoMacchina) Or IsMac(TipoMacchina) Or Is303o(TipoMacchina) Then
            ENAB_10.Enabled = True
            Label17.Enabled = True
        Else
            ENAB_10.Enabled = False
            Label17.Enabled = False
        End If
        ' Type 11 disables only the first bar and text box of each of the five per-index groups.
        ' Nothing in this routine enables them again, so they stay disabled when a later call runs
        ' with another type.
        If TipoMacchina = 11 Then
            HScrollBar2_0.Enabled = False
            TextBox2_0.Enabled = False
            HScrollBar3_0.Enabled = False
            TextBox3_0.Enabled = False
            HScrollBar4_0.Enabled = False
            TextBox4_0.Enabled = False
            HScrollBar5_0.Enabled = False
            TextBox5_0.Enabled = False
            HScrollBar7_0.Enabled = False
            TextBox7_0.Enabled = False
        End If
    End Sub

End Class
