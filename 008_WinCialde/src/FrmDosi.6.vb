' Edits one drink's dose parameters on the machine at a time. Clicking a drink button stores its
' number in IndexBevanda and starts Timer2, which locks the form and requests 92 values. Each
' reply arrives as an address/value pair in Slabel0/Slabel1, and LabelA_TextChanged uses Tabella
' to place it into the matching TextBox/HScrollBar, unlocking the form after the 92nd. Moving a
' scroll bar or flipping an enable switch sends the value back through WriteControl at the address
' that scroll bar or switch is read from. NoWrite, set while replies are applied, keeps those
' display updates from being written straight back.
Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PRES holds one entry per drink button; AggiornaTasti disables button n when PRES(n -
    ''' 1).PreselSINO is set.
    ''' </summary>
    Public Structure Preselezioni
        Dim PreselSINO As Boolean
        Dim PreselTipo As String
    End Structure

#Region " --- VARIABILI --- "
#End Region

#Region " --- CONTROLLI --- "

    ''' <summary>
    ''' The table (Costanti EPMA_*) a dose control shows, for drink 1; drink n is n - 1 further on.
    ''' Groups 1-3 (Bevanda Calda, Elettrovalvola 1-3): _0.._4 EPN/EPT/EPR/EPTMX/EPRM nEVB, _5.._16 the
    ''' three steps EPTS/EPRS/TONS/TOFFS s,nE. Groups 4-6 (Bevanda Fredda, Elettrovalvola 1-3): TEF/REF 1..6 En.
    ''' Group 7: ENUMBRIC, TIMEZE, CODSPIR, CODBEV. 0 where no table is read (the _17 of groups 1-3).
    ''' </summary>
    Private Function Tabella(ByVal G As Integer, ByVal N As Integer) As Integer
        ' Worked values: group 2, N 3 gives EPMA_EPN1EVB + 300 + 180. Group 1, N 10 gives (10 - 5)
        ' \ 4 = 1 step and (10 - 5) Mod 4 = 1 entry, so EPMA_EPTS11E + 240 + 60. Every pair not
        ' matched falls through to 0, which callers treat as no table: N 17 in groups 1-3, N above
        ' 11 in groups 4-6, and N 2, 3 or above 5 in group 7.
        Select Case G
            Case 1 To 3
                If N <= 4 Then Return EPMA_EPN1EVB + 300 * (G - 1) + 60 * N
                If N <= 16 Then Return EPMA_EPTS11E + 720 * (G - 1) + 240 * ((N - 5) \ 4) + 60 * ((N - 5) Mod 4)
            Case 4 To 6
                If N <= 11 Then Return EPMA_TEF1E1 + 720 * (G - 4) + 60 * N
            Case 7
                Select Case N
                    Case 0 : Return EPMA_ENUMBRIC
                    Case 1 : Return EPMA_TIMEZE
                    Case 4 : Return EPMA_CODSPIR
                    Case 5 : Return EPMA_CODBEV
                End Select
        End Select
        Return 0
    End Function

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim Add As Long = Val(Slabel0.Text)
        Dim Valore As Long = Val(Slabel1.Text)
        ' While replies are applied, NoWrite stops Dosi_ValueChanged and Abilitazioni_OnChange
        ' from writing the displayed values back to the machine.
        NoWrite = True
        ' ABIMACC1S1 is taken even with no drink selected; EnableComponentFreddo reads its bit 0
        ' for TabPage2.
        If Add = EPMA_ABIMACC1S1 Then ABIMACC1S1 = Valore
        If IndexBevanda <> "" Then
            ' k is the drink number minus one, the offset added to every drink-1 address; drink 5
            ' gives +4.
            Dim k As Integer = CInt(IndexBevanda) - 1
            If Add = EPMA_ENBGEN + k Then
                ENBGEN = Valore
                ' Bits 0-5 drive switches AxiSwitchToggleX1_0 to _5; ENBGEN = 9 activates switches
                ' 0 and 3 only.
                For i As Integer = 0 To 5
                    CType(GroupBox8.Controls("AxiSwitchToggleX1_" & i), AxisDigitalLibrary.AxiSwitchToggleX).Active = (ENBGEN And (2 ^ i)) <> 0
                Next
                ContaDati += 1
            End If
            For G As Integer = 1 To 7
                For N As Integer = 0 To 17
                    ' The <> 0 test keeps pairs without a table from matching, since a zero base
                    ' plus k would otherwise be compared with the address.
                    If Tabella(G, N) <> 0 And Tabella(G, N) + k = Add Then
                        ' Controls.Find searches child containers too, and (0) takes the first
                        ' control of that name.
                        EditControl(Controls.Find("TextBox" & G & "_" & N, True)(0), Controls.Find("HScrollBar" & G & "_" & N, True)(0), Valore)
                        ' ContaDati counts matching replies, not distinct addresses, so a repeated
                        ' reply also advances it.
                        ContaDati += 1
                    End If
                Next
            Next
            ' Timer2 asks for 92 values (ENBGEN, 89 tables, CODSPIR, CODBEV): with the last one the form is usable again.
            If Prima And ContaDati >= 92 Then
                Prima = False
                ' EnableALL turns every tab page back on, so EnableComponentFreddo must run after
                ' it to disable again the dependent controls and TabPage2 that ENBGEN excludes.
                EnableALL()
                ControlBox = True
                EnableComponentFreddo()
            End If
        End If
        NoWrite = False
    End Sub

    Private Sub Dosi_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, _
        HScrollBar1_6.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_11.ValueChanged, _
        HScrollBar1_12.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_15.ValueChanged, HScrollBar1_16.ValueChanged, HScrollBar2_0.ValueChanged, _
        HScrollBar2_1.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_6.ValueChanged, _
        HScrollBar2_7.ValueChanged, HScrollBar2_8.ValueChanged, HScrollBar2_9.ValueChanged, HScrollBar2_10.ValueChanged, HScrollBar2_11.ValueChanged, HScrollBar2_12.ValueChanged, _
        HScrollBar2_13.ValueChanged, HScrollBar2_14.ValueChanged, HScrollBar2_15.ValueChanged, HScrollBar2_16.ValueChanged, HScrollBar3_0.ValueChanged, HScrollBar3_1.ValueChanged, _
        HScrollBar3_2.ValueChanged, HScrollBar3_3.ValueChanged, HScrollBar3_4.ValueChanged, HScrollBar3_5.ValueChanged, HScrollBar3_6.ValueChanged, HScrollBar3_7.ValueChanged, _
        HScrollBar3_8.ValueChanged, HScrollBar3_9.ValueChanged, HScrollBar3_10.ValueChanged, HScrollBar3_11.ValueChanged, HScrollBar3_12.ValueChanged, HScrollBar3_13.ValueChanged, _
        HScrollBar3_14.ValueChanged, HScrollBar3_15.ValueChanged, HScrollBar3_16.ValueChanged, HScrollBar4_0.ValueChanged, HScrollBar4_1.ValueChanged, HScrollBar4_2.ValueChanged, _
        HScrollBar4_3.ValueChanged, HScrollBar4_4.ValueChanged, HScrollBar4_5.ValueChanged, HScrollBar4_6.ValueChanged, HScrollBar4_7.ValueChanged, HScrollBar4_8.ValueChanged, _
        HScrollBar4_9.ValueChanged, HScrollBar4_10.ValueChanged, HScrollBar4_11.ValueChanged, HScrollBar5_0.ValueChanged, HScrollBar5_1.ValueChanged, HScrollBar5_2.ValueChanged, _
        HScrollBar5_3.ValueChanged, HScrollBar5_4.ValueChanged, HScrollBar5_5.ValueChanged, HScrollBar5_6.ValueChanged, HScrollBar5_7.ValueChanged, HScrollBar5_8.ValueChanged, _
        HScrollBar5_9.ValueChanged, HScrollBar5_10.ValueChanged, HScrollBar5_11.ValueChanged, HScrollBar6_0.ValueChanged, HScrollBar6_1.ValueChanged, HScrollBar6_2.ValueChanged, _
        HScrollBar6_3.ValueChanged, HScrollBar6_4.ValueChanged, HScrollBar6_5.ValueChanged, HScrollBar6_6.ValueChanged, HScrollBar6_7.ValueChanged, HScrollBar6_8.ValueChanged, _
        HScrollBar6_9.ValueChanged, HScrollBar6_10.ValueChanged, HScrollBar6_11.ValueChanged, HScrollBar7_0.ValueChanged, HScrollBar7_1.ValueChanged, HScrollBar7_4.ValueChanged, _
        HScrollBar7_5.ValueChanged
        ' NoWrite means the change came from a machine reply; with no drink selected there is no
        ' address to write.
        If NoWrite Or IndexBevanda = "" Then Exit Sub
        Nome = sender.Name
        ' "HScrollBar" is ten characters, so character 11 is the single group digit and N is
        ' everything after the underscore; "HScrollBar2_13" gives G 2 and N 13.
        Dim G As Integer = Val(Mid(Nome, 11, 1))
        Dim N As Integer = Val(Mid(Nome, InStr(Nome, "_") + 1))
        Controls.Find("TextBox" & G & "_" & N, True)(0).Text = CStr(sender.Value)
        ' Drink 5 moving HScrollBar4_2 writes to Tabella(4, 2) + 4, that is EPMA_TEF1E1 + 120 + 4.
        NAdd = Tabella(G, N) + CInt(IndexBevanda) - 1
        NAddR = 0
        WriteControl(NAdd, NAddR, sender.Value)
    End Sub
#End Region

#Region " --- EVENTI --- "

    Private Sub EnableComponentFreddo()
        Dim a As Byte

        ' a is 0 when bit 3 (value 8) of ENBGEN is set.
        If (ENBGEN And 8) <> 0 Then
            a = 0
        Else
            a = 1
        End If

        Dim C As Control
        For Each C In GroupBox4.Controls
            ' Group 1's controls sit in GroupBox4. With a = 0 its _1 and _2 controls are disabled.
            ' Otherwise _1 is enabled unless TextBox1_0 shows "Off", and _2 also needs it not to
            ' show "Cialde". A failed condition leaves the control as it was.
            If C.Name = TextBox1_1.Name Or C.Name = HScrollBar1_1.Name Then
                If a = 0 Then
                    C.Enabled = False
                ElseIf TextBox1_0.Text <> "Off" Then
                    C.Enabled = True
                End If
            End If
            If C.Name = TextBox1_2.Name Or C.Name = HScrollBar1_2.Name Then
                If a = 0 Then
                    C.Enabled = False
                ElseIf TextBox1_0.Text <> "Off" And TextBox1_0.Text <> "Cialde" Then
                    C.Enabled = True
                End If
            End If
        Next
        For Each C In GroupBox2.Controls
            ' Group 2 follows the same rule and also needs TextBox1_0 not to be "Off"; group 3
            ' below needs both groups 1 and 2 not to be "Off".
            If C.Name = TextBox2_1.Name Or C.Name = HScrollBar2_1.Name Then
                If a = 0 Then
                    C.Enabled = False
                ElseIf TextBox2_0.Text <> "Off" And TextBox1_0.Text <> "Off" Then
                    C.Enabled = True
                End If
            End If
            If C.Name = TextBox2_2.Name Or C.Name = HScrollBar2_2.Name Then
                If a = 0 Then
                    C.Enabled = False
                ElseIf TextBox2_0.Text <> "Off" And TextBox2_0.Text <> "Cialde" And TextBox1_0.Text <> "Off" Then
                    C.Enabled = True
                End If
            End If
        Next
        For Each C In GroupBox3.Controls
            If C.Name = TextBox3_1.Name Or C.Name = HScrollBar3_1.Name Then
                If a = 0 Then
                    C.Enabled = False
                ElseIf TextBox3_0.Text <> "Off" And TextBox2_0.Text <> "Off" And TextBox1_0.Text <> "Off" Then
                    C.Enabled = True
                End If
            End If
            If C.Name = TextBox3_2.Name Or C.Name = HScrollBar3_2.Name Then
                If a = 0 Then
                    C.Enabled = False
                ElseIf TextBox3_0.Text <> "Off" And TextBox3_0.Text <> "Cialde" And TextBox2_0.Text <> "Off" And TextBox1_0.Text <> "Off" Then
                    C.Enabled = True
                End If
            End If
        Next
        ' TabPage2 is enabled only when bit 3 of ENBGEN and bit 0 of ABIMACC1S1 are both set.
        If a = 0 And (ABIMACC1S1 And 1) <> 0 Then TabPage2.Enabled = True Else TabPage2.Enabled = False

    End Sub

    Private Sub Abilitazioni_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX1_0.OnChange, AxiSwitchToggleX1_1.OnChange, AxiSwitchToggleX1_2.OnChange, AxiSwitchToggleX1_3.OnChange, AxiSwitchToggleX1_4.OnChange, AxiSwitchToggleX1_5.OnChange
        ' LabelA_TextChanged sets these switches while NoWrite is True; without this test each
        ' reply would be written back.
        If NoWrite Then Exit Sub

        Nome = sender.Name
        Dim b As Boolean = sender.Active

        ' Creo Indice: dalla lettere cancello tutto tranne l'ultima
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        If b Then
            ' Switch _3 gives 2 ^ 3 = 8, which is ORed in to set the bit or ANDed with its
            ' complement to clear it, leaving the other bits as they are.
            ENBGEN = ENBGEN Or (2 ^ Indice)
        Else
            ENBGEN = ENBGEN And (Not (2 ^ Indice))
        End If

        ' The whole mask is written to 860 + drink - 1, the first location Timer2 reads.
        NAdd = 860 + CInt(IndexBevanda) - 1
        NAddR = 0
        WriteControl(NAdd, NAddR, ENBGEN)
        ' Only bit 3 changes what EnableComponentFreddo enables, so only switch _3 refreshes it.
        If Indice = 3 Then
            EnableComponentFreddo()
        End If
    End Sub

    Private Sub EnableALL()
        Dim C As Control
        ' Only tab pages and the two group boxes are enabled; controls inside a page that
        ' EnableComponentFreddo disabled stay disabled.
        For Each C In TabControl1.TabPages
            C.Enabled = True
        Next
        GroupBox1.Enabled = True
        GroupBox8.Enabled = True

    End Sub
    ''' <summary>
    ''' Timer2 calls this so that no other drink and no value can be changed while its reads are
    ''' pending.
    ''' </summary>
    Private Sub DisableALL()
        Dim C As Control
        For Each C In TabControl1.TabPages
            C.Enabled = False
        Next
        GroupBox1.Enabled = False
        GroupBox8.Enabled = False

    End Sub

    Private Sub AggiornaTasti()
        Dim C As Control
        For Each C In GroupBox1.Controls
            ' "Label1_" is seven characters, so Substring(7) is the button number; numbers 1-30
            ' map to PRES(0) to PRES(29), and higher numbers are left untouched.
            If (Val(C.Name.Substring(7))) < 31 Then
                If PRES(Val(C.Name.Substring(7)) - 1).PreselSINO Then
                    C.Enabled = False

                Else

                    C.Enabled = True

                End If
            End If

        Next
    End Sub

    Private Sub Tasti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1_10.Click, Label1_13.Click, Label1_16.Click, Label1_19.Click, Label1_22.Click, Label1_25.Click, Label1_28.Click, Label1_11.Click, Label1_14.Click, Label1_17.Click, Label1_20.Click, Label1_23.Click, Label1_26.Click, Label1_29.Click, Label1_12.Click, Label1_15.Click, Label1_18.Click, Label1_21.Click, Label1_24.Click, Label1_27.Click, Label1_30.Click, Label1_1.Click, Label1_2.Click, Label1_3.Click, Label1_4.Click, Label1_5.Click, Label1_6.Click, Label1_7.Click, Label1_8.Click, Label1_9.Click, Label4_45.Click, Label4_51.Click, Label4_57.Click, Label4_32.Click, Label4_38.Click, Label4_44.Click, Label4_50.Click, Label4_56.Click, Label4_39.Click, Label4_33.Click, Label4_40.Click, Label4_34.Click, Label4_41.Click, Label4_35.Click, Label4_42.Click, Label4_36.Click, Label4_43.Click, Label4_37.Click, Label4_52.Click, Label4_58.Click, Label4_53.Click, Label4_59.Click, Label4_54.Click, Label4_60.Click, Label4_46.Click, Label4_47.Click, Label4_48.Click, Label4_31.Click, Label4_49.Click, Label4_55.Click

        Dim C As Control

        ' Num selects this form's row in MessaggiLingue.Matrice; entry 2 of that row prefixes the
        ' drink number in Label2.
        Dim Num As Byte = MessaggiLingue.NumForm(Me)

        For Each C In GroupBox1.Controls
            C.BackColor = System.Drawing.SystemColors.Control
        Next

        ' The same Substring(7) parse gives "45" for Label4_45, the drink number that every
        ' address calculation uses.
        IndexBevanda = sender.name.substring(7)

        ' DP1 and DP2 end with all buttons unhighlighted and no read started.
        If IndexBevanda = "DP1" Or IndexBevanda = "DP2" Then
            For Each C In GroupBox1.Controls
                C.BackColor = System.Drawing.SystemColors.Control
            Next
        Else

            ' The read itself runs on Timer2's next tick.
            Timer2.Enabled = True
            Label2.Text = MessaggiLingue.Matrice(Num, 2) + " " + IndexBevanda
            sender.BackColor = Color.GreenYellow
        End If



    End Sub
#End Region

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Timer2 disables itself first, so each click triggers one read.
        Timer2.Enabled = False
        DisableALL()
        ' Removing the control box keeps the form from being closed mid-read; LabelA_TextChanged
        ' restores it after the last reply.
        ControlBox = False
        ' ContaDati and Prima are reset before any request goes out so that LabelA_TextChanged
        ' counts this read from zero.
        ContaDati = 0
        Prima = True
        ' Calcolo la locazione dove leggere
        Ondat(860 + CInt(IndexBevanda) - 1)
        ' With the line above, ninety requests cover 860 to 6200 in steps of 60, each offset by
        ' drink - 1; the stride of 60 gives drinks 1-60 their own slot, so drink 60 reads 919,
        ' just below 920.
        Ondat(920 + CInt(IndexBevanda) - 1)
        Ondat(980 + CInt(IndexBevanda) - 1)
        Ondat(1040 + CInt(IndexBevanda) - 1)
        Ondat(1100 + CInt(IndexBevanda) - 1)
        Ondat(1160 + CInt(IndexBevanda) - 1)
        Ondat(1220 + CInt(IndexBevanda) - 1)
        Ondat(1280 + CInt(IndexBevanda) - 1)
        Ondat(1340 + CInt(IndexBevanda) - 1)
        Ondat(1400 + CInt(IndexBevanda) - 1)
        Ondat(1460 + CInt(IndexBevanda) - 1)
        Ondat(1520 + CInt(IndexBevanda) - 1)
        Ondat(1580 + CInt(IndexBevanda) - 1)
        Ondat(1640 + CInt(IndexBevanda) - 1)
        Ondat(1700 + CInt(IndexBevanda) - 1)
        Ondat(1760 + CInt(IndexBevanda) - 1)
        Ondat(1820 + CInt(IndexBevanda) - 1)
        Ondat(1880 + CInt(IndexBevanda) - 1)
        Ondat(1940 + CInt(IndexBevanda) - 1)
        Ondat(2000 + CInt(IndexBevanda) - 1)
        Ondat(2060 + CInt(IndexBevanda) - 1)
        Ondat(2120 + CInt(IndexBevanda) - 1)
        Ondat(2180 + CInt(IndexBevanda) - 1)
        Ondat(2240 + CInt(IndexBevanda) - 1)
        Ondat(2300 + CInt(IndexBevanda) - 1)
        Ondat(2360 + CInt(IndexBevanda) - 1)
        Ondat(2420 + CInt(IndexBevanda) - 1)
        Ondat(2480 + CInt(IndexBevanda) - 1)
        Ondat(2540 + CInt(IndexBevanda) - 1)
        Ondat(2600 + CInt(IndexBevanda) - 1)
        Ondat(2660 + CInt(IndexBevanda) - 1)
        Ondat(2720 + CInt(IndexBevanda) - 1)
        Ondat(2780 + CInt(IndexBevanda) - 1)
        Ondat(2840 + CInt(IndexBevanda) - 1)
        Ondat(2900 + CInt(IndexBevanda) - 1)
        Ondat(2960 + CInt(IndexBevanda) - 1)
        Ondat(3020 + CInt(IndexBevanda) - 1)
        Ondat(3080 + CInt(IndexBevanda) - 1)
        Ondat(3140 + CInt(IndexBevanda) - 1)
        Ondat(3200 + CInt(IndexBevanda) - 1)
        Ondat(3260 + CInt(IndexBevanda) - 1)
        Ondat(3320 + CInt(IndexBevanda) - 1)
        Ondat(3380 + CInt(IndexBevanda) - 1)
        Ondat(3440 + CInt(IndexBevanda) - 1)
        Ondat(3500 + CInt(IndexBevanda) - 1)
        Ondat(3560 + CInt(IndexBevanda) - 1)
        Ondat(3620 + CInt(IndexBevanda) - 1)
        Ondat(3680 + CInt(IndexBevanda) - 1)
        Ondat(3740 + CInt(IndexBevanda) - 1)
        Ondat(3800 + CInt(IndexBevanda) - 1)
        Ondat(3860 + CInt(IndexBevanda) - 1)
        Ondat(3920 + CInt(IndexBevanda) - 1)
        Ondat(3980 + CInt(IndexBevanda) - 1)
        Ondat(4040 + CInt(IndexBevanda) - 1)
        Ondat(4100 + CInt(IndexBevanda) - 1)
        Ondat(4160 + CInt(IndexBevanda) - 1)
        Ondat(4220 + CInt(IndexBevanda) - 1)
        Ondat(4280 + CInt(IndexBevanda) - 1)
        Ondat(4340 + CInt(IndexBevanda) - 1)
        Ondat(4400 + CInt(IndexBevanda) - 1)
        Ondat(4460 + CInt(IndexBevanda) - 1)
        Ondat(4520 + CInt(IndexBevanda) - 1)
        Ondat(4580 + CInt(IndexBevanda) - 1)
        Ondat(4640 + CInt(IndexBevanda) - 1)
        Ondat(4700 + CInt(IndexBevanda) - 1)
        Ondat(4760 + CInt(IndexBevanda) - 1)
        Ondat(4820 + CInt(IndexBevanda) - 1)
        Ondat(4880 + CInt(IndexBevanda) - 1)
        Ondat(4940 + CInt(IndexBevanda) - 1)
        Ondat(5000 + CInt(IndexBevanda) - 1)
        Ondat(5060 + CInt(IndexBevanda) - 1)
        Ondat(5120 + CInt(IndexBevanda) - 1)
        Ondat(5180 + CInt(IndexBevanda) - 1)
        Ondat(5240 + CInt(IndexBevanda) - 1)
        Ondat(5300 + CInt(IndexBevanda) - 1)
        Ondat(5360 + CInt(IndexBevanda) - 1)
        Ondat(5420 + CInt(IndexBevanda) - 1)
        Ondat(5480 + CInt(IndexBevanda) - 1)
        Ondat(5540 + CInt(IndexBevanda) - 1)
        Ondat(5600 + CInt(IndexBevanda) - 1)
        Ondat(5660 + CInt(IndexBevanda) - 1)
        Ondat(5720 + CInt(IndexBevanda) - 1)
        Ondat(5780 + CInt(IndexBevanda) - 1)
        Ondat(5840 + CInt(IndexBevanda) - 1)
        Ondat(5900 + CInt(IndexBevanda) - 1)
        Ondat(5960 + CInt(IndexBevanda) - 1)
        Ondat(6020 + CInt(IndexBevanda) - 1)
        Ondat(6080 + CInt(IndexBevanda) - 1)
        Ondat(6140 + CInt(IndexBevanda) - 1)
        Ondat(6200 + CInt(IndexBevanda) - 1)

        ' These two requests complete the 92 replies that LabelA_TextChanged waits for before
        ' unlocking the form.
        Ondat(8627 + CInt(IndexBevanda) - 1)

        Ondat(8567 + CInt(IndexBevanda) - 1)

    End Sub

#Region " --- lABEL E BOTTONI --- "


#End Region

End Class
