Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    Public Structure Preselezioni
        Dim PreselSINO As Boolean
        Dim PreselTipo As String
    End Structure

#Region " --- VARIABILI --- "
#End Region

#Region " --- CONTROLLI --- "
#End Region

#Region " --- EVENTI --- "

    ''' <summary>
    ''' With bit 3 (mask 8) of ENBGEN set, every _1 and _2 field in the three groups is disabled.
    ''' Otherwise a field is enabled only if its own group and all earlier groups are not "Off". A
    ''' _2 field also needs its own group not set to "Cialde". When a condition fails, the field
    ''' keeps its current state, because this method only disables when the bit is set.
    ''' </summary>
    Private Sub EnableComponentFreddo()
        Dim a As Byte

        If (ENBGEN And 8) <> 0 Then
            a = 0
        Else
            a = 1
        End If

        Dim C As Control
        For Each C In GroupBox4.Controls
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
        ' While NoWrite is set, a toggle changes neither ENBGEN nor the machine.
        If NoWrite Then Exit Sub

        Nome = sender.Name
        Dim b As Boolean = sender.Active

        ' Creo Indice: dalla lettere cancello tutto tranne l'ultima
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        ' The switch name picks the bit. AxiSwitchToggleX1_3 gives Indice 3 and mask 2^3 = 8. On
        ' sets that bit, off clears it, and the other bits of ENBGEN are kept.
        If b Then
            ENBGEN = ENBGEN Or (2 ^ Indice)
        Else
            ENBGEN = ENBGEN And (Not (2 ^ Indice))
        End If

        ' The write goes to the drink's slot in the first table, the same address the read starts
        ' with. Drink 5 writes 864. The whole ENBGEN value is sent, not just the changed bit.
        NAdd = 860 + CInt(IndexBevanda) - 1
        NAddR = 0
        WriteControl(NAdd, NAddR, ENBGEN)
        ' EnableComponentFreddo tests only bit 3 (mask 8), so only that switch reruns it.
        If Indice = 3 Then
            EnableComponentFreddo()
        End If
    End Sub

    Private Sub EnableALL()
        Dim C As Control
        For Each C In TabControl1.TabPages
            C.Enabled = True
        Next
        GroupBox1.Enabled = True
        GroupBox8.Enabled = True

    End Sub
    Private Sub DisableALL()
        Dim C As Control
        For Each C In TabControl1.TabPages
            C.Enabled = False
        Next
        GroupBox1.Enabled = False
        GroupBox8.Enabled = False

    End Sub

    ''' <summary>
    ''' Substring(7) drops "Label1_" or "Label4_" and leaves the button number. Buttons 1 to 30 map
    ''' to PRES(0) to PRES(29), so PRES needs at least 30 entries. A button whose entry has
    ''' PreselSINO set is disabled. Buttons 31 and up are left as they are.
    ''' </summary>
    Private Sub AggiornaTasti()
        Dim C As Control
        For Each C In GroupBox1.Controls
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

        Dim Num As Byte = MessaggiLingue.NumForm(Me)

        For Each C In GroupBox1.Controls
            C.BackColor = System.Drawing.SystemColors.Control
        Next

        ' The text after "Label1_" or "Label4_" is the drink number, so Label4_45 gives "45". It
        ' is kept as text and converted with CInt when addresses are built.
        IndexBevanda = sender.name.substring(7)

        ' DP1 and DP2 only clear the highlight and start no read.
        If IndexBevanda = "DP1" Or IndexBevanda = "DP2" Then
            For Each C In GroupBox1.Controls
                C.BackColor = System.Drawing.SystemColors.Control
            Next
        Else

            ' The read runs from Timer2's tick, after this handler has set the label text and the
            ' highlight.
            Timer2.Enabled = True
            Label2.Text = MessaggiLingue.Matrice(Num, 2) + " " + IndexBevanda
            sender.BackColor = Color.GreenYellow
        End If



    End Sub
#End Region

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Stop the timer first, so that one click gives exactly one batch of reads.
        Timer2.Enabled = False
        ' Input and the close box are switched off before the reads are requested. Nothing in this
        ' method turns them back on.
        DisableALL()
        ControlBox = False
        ' ContaDati and Prima are reset before any read is requested, so each drink starts from
        ' zero and True.
        ContaDati = 0
        Prima = True
        ' Calcolo la locazione dove leggere
        Ondat(860 + CInt(IndexBevanda) - 1)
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

        ' Two more values at separate bases, also indexed by drink. Drink 5 reads 8631 and then
        ' 8571.
        Ondat(8627 + CInt(IndexBevanda) - 1)

        Ondat(8567 + CInt(IndexBevanda) - 1)

    End Sub

#Region " --- lABEL E BOTTONI --- "


#End Region

End Class
