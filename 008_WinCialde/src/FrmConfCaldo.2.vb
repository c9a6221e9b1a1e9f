' Shows and edits numbered machine parameters on a WinForms form. Data arrives as text: Slabel0
' carries an address and Slabel1 a value. LabelA_TextChanged dispatches on the address, stores the
' value in a shared variable and updates the matching radio buttons, switches, text boxes and
' scroll bars. Some addresses also re-limit other controls: ES1NEV enables scroll bars by index,
' NFIMXS1 and NFIPOS1 set scroll bar maxima, and the bitmask in ABIMACC1S1 enables switches
' through EnableComponent. The form starts with every top-level control except the Slabel ones
' disabled, and the handler enables all of them on its fifty-first run.
Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Counts handler runs toward enabling the form. It climbs from 0 to 50. The run that finds 50
    ''' enables every top-level control and moves it to 51, and after that it never changes again.
    ''' </summary>
    Dim Count As Integer

#Region " Metodi Public "
    ''' <summary>
    ''' Gathers the captioned controls into a Collection and passes it to VisualizzaMessaggi
    ''' together with Titolo of this form. A Collection keeps insertion order, so inserting,
    ''' removing or moving an Add call shifts the position of every later entry.
    ''' </summary>
    Sub InitMessaggi()
        Dim Form As System.Windows.Forms.Form
        Dim NomeLabel As New Collection

        NomeLabel.Add(Label18)
        NomeLabel.Add(Label19)
        NomeLabel.Add(Label20)
        NomeLabel.Add(Label21)
        'GroupBox0 ... GroupBox8 --> LocalMSG_1 ... LocalMSG_9 (label)
        NomeLabel.Add(GroupBox2)
        NomeLabel.Add(GroupBox3)
        NomeLabel.Add(GroupBox4)
        NomeLabel.Add(GroupBox5)
        NomeLabel.Add(GroupBox7)
        NomeLabel.Add(GroupBox8)
        '------------------
        'Label0_0...Label0_7 -> Label3_0 ...Label3_7
        NomeLabel.Add(Label3_0)
        NomeLabel.Add(Label3_1)
        NomeLabel.Add(Label3_2)
        NomeLabel.Add(Label3_3)
        NomeLabel.Add(Label3_4)
        NomeLabel.Add(Label3_5)
        NomeLabel.Add(Label3_6)
        NomeLabel.Add(Label3_7)
        '------------------
        NomeLabel.Add(Label1_15)
        NomeLabel.Add(Label1_16)

        ' The tab pages are added as objects, not by name, so their position in TabControl1
        ' decides which page lands at each slot.
        NomeLabel.Add(TabControl1.TabPages(0))
        NomeLabel.Add(TabControl1.TabPages(1))
        '------------------------------------------
        NomeLabel.Add(RadioButton1)
        NomeLabel.Add(RadioButton2)
        NomeLabel.Add(RadioButton3)
        NomeLabel.Add(RadioButton4)
        '-----------------------------------------

        Form = Me

        VisualizzaMessaggi(NomeLabel, Titolo(Form))

    End Sub

#End Region

#Region " Gestione Form "
    ''' <summary>
    ''' Sets up the form for receiving data. Timer1 is started, captions are loaded, the form is
    ''' kept on top, and input is locked until the data handler has run enough times.
    ''' </summary>
    Private Sub FrmConfMac_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim C As Control
        ' Turns off the WinForms exception raised when a control is touched from a thread other
        ' than the one that created it. The setting is static and applies to all controls in the
        ' process.
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        Timer1.Enabled = True

        '-------------------------------------------------------------------------------------------------
        InitMessaggi()
        Me.TopMost = True

        ' Only the form's direct children are visited, so controls nested inside group boxes or
        ' tab pages keep their own Enabled state. Contains is case-sensitive, so only names
        ' containing exactly "Slabel" stay enabled. This keeps Slabel0 and Slabel1 able to pass
        ' the Enabled check in LabelA_TextChanged.
        For Each C In Me.Controls
            If Not C.Name.Contains("Slabel") Then
                C.Enabled = False
            End If
        Next


    End Sub
#End Region

#Region " Gestione Eventi ActiveX "
    ''' <summary>
    ''' Fires when either Slabel changes, and each time it re-reads both of them. Writing an address
    ''' and then a value can therefore run it twice, the first time pairing the new address with the
    ''' old value.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim Valore As Long
        Dim Indirizzo As Long
        Dim C As Control

        ' Sender is read late-bound, so this relies on the sender exposing Enabled. The Load loop
        ' leaves both Slabel controls enabled, which lets them pass here.
        If sender.Enabled = False Then Exit Sub

        ' NoWrite stays True for the whole dispatch and is cleared only after the Select. Any exit
        ' added inside the Select must clear it too, or it would stay True.
        NoWrite = True
        ' Val reads the leading numeric part of the text. Text that does not start with a number
        ' gives 0, which matches no Case below.
        Indirizzo = Val(Slabel0.Text)
        Valore = Val(Slabel1.Text)

        ' An address not listed is ignored here, but the OkDato and Count steps after the Select
        ' still run. Gaps between ranges, such as 6277 and 6278, also fall through.
        Select Case Indirizzo
            Case 6260
                GECAL1S1 = Valore
                ' Values 0, 2 and 3 check their radio button and call EnableEV, while 1 checks
                ' RadioButton2 and calls DisableEV. Any other value is stored in GECAL1S1 but
                ' changes no control.
                Select Case Valore
                    Case 0
                        RadioButton1.Checked = True
                        EnableEV()
                    Case 1
                        RadioButton2.Checked = True
                        DisableEV()
                    Case 2
                        RadioButton3.Checked = True
                        EnableEV()
                    Case 3
                        RadioButton4.Checked = True
                        EnableEV()
                End Select
                '--------------------------
            Case 6261
                GECAL2S1 = Valore
                ' Value 1 has an empty Case, so it is stored in GECAL2S1 but leaves whichever
                ' radio button was already checked.
                Select Case Valore
                    Case 0
                        RadioButton5.Checked = True
                    Case 1
                    Case 2
                        RadioButton6.Checked = True
                    Case 3
                        RadioButton7.Checked = True
                End Select
            Case 6262
                ABIMACC1S1 = Valore

                ' Each of the low eight bits drives one switch, from bit 0 to AxiSwitchToggleX2_0
                ' up to bit 7 to AxiSwitchToggleX2_7. For example, 21 (&H15) sets bits 0, 2 and 4,
                ' so switches 0, 2 and 4 become active and the other five inactive.
                If (ABIMACC1S1 And &H1) Then
                    AxiSwitchToggleX2_0.Active = True
                Else
                    AxiSwitchToggleX2_0.Active = False
                End If

                If (ABIMACC1S1 And &H2) Then
                    AxiSwitchToggleX2_1.Active = True
                Else
                    AxiSwitchToggleX2_1.Active = False
                End If

                If (ABIMACC1S1 And &H4) Then
                    AxiSwitchToggleX2_2.Active = True
                Else
                    AxiSwitchToggleX2_2.Active = False
                End If

                If (ABIMACC1S1 And &H8) Then
                    AxiSwitchToggleX2_3.Active = True
                Else
                    AxiSwitchToggleX2_3.Active = False
                End If

                If (ABIMACC1S1 And &H10) Then
                    AxiSwitchToggleX2_4.Active = True
                Else
                    AxiSwitchToggleX2_4.Active = False
                End If

                If (ABIMACC1S1 And &H20) Then
                    AxiSwitchToggleX2_5.Active = True
                Else
                    AxiSwitchToggleX2_5.Active = False
                End If

                If (ABIMACC1S1 And &H40) Then
                    AxiSwitchToggleX2_6.Active = True
                Else
                    AxiSwitchToggleX2_6.Active = False
                End If

                If (ABIMACC1S1 And &H80) Then
                    AxiSwitchToggleX2_7.Active = True
                Else
                    AxiSwitchToggleX2_7.Active = False
                End If

                ' On the first update Prima is True, so enabling is deferred to the OkDato(1) step
                ' after the Select. Later updates call EnableComponent directly. Either way it
                ' runs after all eight switches are set.
                If Prima Then
                    OkDato(1) = True
                Else
                    EnableComponent()
                End If

            Case 6265
                ES1NEV = Valore
                ' ES1NEV is assigned before EnableNumeroEV because that method reads the shared
                ' variable, not its argument. The same order holds for NFIMXS1 and NFIPOS1 below.
                EditControl(TextBox1_0, HScrollBar1_0, Valore, False, False)
                EnableNumeroEV()

            Case 6266
                NFIMXS1 = Valore
                EditControl(TextBox1_1, HScrollBar1_1, Valore, False, False)
                EnableNumeroMixer()

            Case 6267
                NFIPOS1 = Valore
                EditControl(TextBox1_2, HScrollBar1_2, Valore, False, False)
                EnableNumeroScatole()

            Case 6268
                NFIZUCS1 = Valore
                EditControl(TextBox1_3, HScrollBar1_3, Valore, False, False)

            Case 6309
                ' These two addresses, like the 6592 range, pass True as the fourth EditControl
                ' argument, while every other address passes False.
                EditControl(TextBox8_0, HScrollBar8_0, Valore, True, False)

            Case 6310
                EditControl(TextBox8_1, HScrollBar8_1, Valore, True, False)

                '--------------------------
            Case 6269 To 6276
                ' Indice is shared state, not a local. The offset picks the control pair, so 6273
                ' gives 4 and goes to TextBox5_4 and HScrollBar5_4. The ranges at 6279, 6289 and
                ' 6299 follow the same scheme, ten addresses apart.
                Indice = Indirizzo - 6269
                Select Case Indice
                    Case 0
                        EditControl(TextBox5_0, HScrollBar5_0, Valore, False, False)
                    Case 1
                        EditControl(TextBox5_1, HScrollBar5_1, Valore, False, False)
                    Case 2
                        EditControl(TextBox5_2, HScrollBar5_2, Valore, False, False)
                    Case 3
                        EditControl(TextBox5_3, HScrollBar5_3, Valore, False, False)
                    Case 4
                        EditControl(TextBox5_4, HScrollBar5_4, Valore, False, False)
                    Case 5
                        EditControl(TextBox5_5, HScrollBar5_5, Valore, False, False)
                    Case 6
                        EditControl(TextBox5_6, HScrollBar5_6, Valore, False, False)
                    Case 7
                        EditControl(TextBox5_7, HScrollBar5_7, Valore, False, False)
                End Select
                '--------------------------
            Case 6279 To 6286
                Indice = Indirizzo - 6279
                Select Case Indice
                    Case 0
                        EditControl(TextBox2_0, HScrollBar2_0, Valore, False, False)
                    Case 1
                        EditControl(TextBox2_1, HScrollBar2_1, Valore, False, False)
                    Case 2
                        EditControl(TextBox2_2, HScrollBar2_2, Valore, False, False)
                    Case 3
                        EditControl(TextBox2_3, HScrollBar2_3, Valore, False, False)
                    Case 4
                        EditControl(TextBox2_4, HScrollBar2_4, Valore, False, False)
                    Case 5
                        EditControl(TextBox2_5, HScrollBar2_5, Valore, False, False)
                    Case 6
                        EditControl(TextBox2_6, HScrollBar2_6, Valore, False, False)
                    Case 7
                        EditControl(TextBox2_7, HScrollBar2_7, Valore, False, False)
                End Select
                '--------------------------
            Case 6289 To 6296
                Indice = Indirizzo - 6289
                Select Case Indice
                    Case 0
                        EditControl(TextBox3_0, HScrollBar3_0, Valore, False, False)
                    Case 1
                        EditControl(TextBox3_1, HScrollBar3_1, Valore, False, False)
                    Case 2
                        EditControl(TextBox3_2, HScrollBar3_2, Valore, False, False)
                    Case 3
                        EditControl(TextBox3_3, HScrollBar3_3, Valore, False, False)
                    Case 4
                        EditControl(TextBox3_4, HScrollBar3_4, Valore, False, False)
                    Case 5
                        EditControl(TextBox3_5, HScrollBar3_5, Valore, False, False)
                    Case 6
                        EditControl(TextBox3_6, HScrollBar3_6, Valore, False, False)
                    Case 7
                        EditControl(TextBox3_7, HScrollBar3_7, Valore, False, False)
                End Select
                '--------------------------
                '--------------------------
            Case 6299 To 6306
                Indice = Indirizzo - 6299
                Select Case Indice
                    Case 0
                        EditControl(TextBox4_0, HScrollBar4_0, Valore, False, False)
                    Case 1
                        EditControl(TextBox4_1, HScrollBar4_1, Valore, False, False)
                    Case 2
                        EditControl(TextBox4_2, HScrollBar4_2, Valore, False, False)
                    Case 3
                        EditControl(TextBox4_3, HScrollBar4_3, Valore, False, False)
                    Case 4
                        EditControl(TextBox4_4, HScrollBar4_4, Valore, False, False)
                    Case 5
                        EditControl(TextBox4_5, HScrollBar4_5, Valore, False, False)
                    Case 6
                        EditControl(TextBox4_6, HScrollBar4_6, Valore, False, False)
                    Case 7
                        EditControl(TextBox4_7, HScrollBar4_7, Valore, False, False)
                End Select
                '--------------------------
            Case 6592 To 6599
                ' Here 6592 maps to TextBox7_0 and 6599 to TextBox7_7, again with True as the
                ' fourth argument.
                Indice = Indirizzo - 6592
                Select Case Indice
                    Case 0
                        EditControl(TextBox7_0, HScrollBar7_0, Valore, True, False)
                    Case 1
                        EditControl(TextBox7_1, HScrollBar7_1, Valore, True, False)
                    Case 2
                        EditControl(TextBox7_2, HScrollBar7_2, Valore, True, False)
                    Case 3
                        EditControl(TextBox7_3, HScrollBar7_3, Valore, True, False)
                    Case 4
                        EditControl(TextBox7_4, HScrollBar7_4, Valore, True, False)
                    Case 5
                        EditControl(TextBox7_5, HScrollBar7_5, Valore, True, False)
                    Case 6
                        EditControl(TextBox7_6, HScrollBar7_6, Valore, True, False)
                    Case 7
                        EditControl(TextBox7_7, HScrollBar7_7, Valore, True, False)
                End Select
        End Select
        NoWrite = False


        '-------------------------------------------------
        '10/4/2014
        If OkDato(1) Then
            ' Runs after any address whenever OkDato(1) is True, not only after 6262. On the first
            ' switch update it drops the first-time flag, resets OkDato(1) and applies
            ' EnableComponent once.
            Prima = False
            OkDato(1) = False
            EnableComponent()
        End If
        '-------------------------------------------------

        If Count = 50 Then
            ' The fifty-first handler run enables every direct child of the form, including those
            ' the Load loop disabled. Nested controls limited by EnableComponent or EnableNumeroEV
            ' are not reached by this loop.
            For Each C In Me.Controls
                C.Enabled = True
            Next
            Count += 1
        ElseIf Count < 50 Then
            Count += 1
        End If

    End Sub

    ''' <summary>
    ''' Enables switch and label pairs from bits of ABIMACC1S1: bit &amp;H4 controls item 3,
    ''' &amp;H40 controls item 7, and &amp;H10 controls both items 5 and 1. For example, 20
    ''' (&amp;H14) enables items 3, 5 and 1 and disables item 7. Only Enabled is changed here; the
    ''' Active state was already set by the handler.
    ''' </summary>
    Private Sub EnableComponent()
        If (ABIMACC1S1 And &H4) Then
            Label3_3.Enabled = True
            AxiSwitchToggleX2_3.Enabled = True
        Else
            Label3_3.Enabled = False
            AxiSwitchToggleX2_3.Enabled = False
        End If

        If (ABIMACC1S1 And &H40) Then
            Label3_7.Enabled = True
            AxiSwitchToggleX2_7.Enabled = True
        Else
            Label3_7.Enabled = False
            AxiSwitchToggleX2_7.Enabled = False
        End If

        If (ABIMACC1S1 And &H10) Then
            Label3_5.Enabled = True
            AxiSwitchToggleX2_5.Enabled = True
            Label3_1.Enabled = True
            AxiSwitchToggleX2_1.Enabled = True
        Else
            Label3_5.Enabled = False
            AxiSwitchToggleX2_5.Enabled = False
            Label3_1.Enabled = False
            AxiSwitchToggleX2_1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Sets the Maximum of every scroll bar directly inside GroupBox5 to NFIMXS1. When the new
    ''' Maximum is below a bar's current Value, WinForms lowers Value to match. The user can drag
    ''' only up to Maximum minus LargeChange plus one.
    ''' </summary>
    Private Sub EnableNumeroMixer()
        Dim C As Control
        For Each C In GroupBox5.Controls
            If TypeOf (C) Is HScrollBar Then
                DirectCast(C, HScrollBar).Maximum = NFIMXS1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the same Maximum rule as EnableNumeroMixer, using NFIPOS1, to the scroll bars
    ''' directly inside GroupBox2, GroupBox3 and GroupBox4.
    ''' </summary>
    Private Sub EnableNumeroScatole()
        Dim C As Control
        For Each C In GroupBox2.Controls
            If TypeOf (C) Is HScrollBar Then
                DirectCast(C, HScrollBar).Maximum = NFIPOS1
            End If
        Next
        For Each C In GroupBox3.Controls
            If TypeOf (C) Is HScrollBar Then
                DirectCast(C, HScrollBar).Maximum = NFIPOS1
            End If
        Next
        For Each C In GroupBox4.Controls
            If TypeOf (C) Is HScrollBar Then
                DirectCast(C, HScrollBar).Maximum = NFIPOS1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables only the first ES1NEV scroll bars, counted from index 0, in GroupBox2, GroupBox3,
    ''' GroupBox4, GroupBox5 and GroupBox7. The index is read from each control's name.
    ''' </summary>
    Private Sub EnableNumeroEV()
        Dim C As Control
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        For Each C In GroupBox2.Controls
            ' Takes the text after the first underscore as the index. For HScrollBar2_3, InStr
            ' gives 12 and the length is 13, so Mid reads one character from position 13, which is
            ' "3". The suffix is read before the type check, so it is taken from every child
            ' control's name, not only from scroll bars.
            Indice = Mid(C.Name, (InStr(C.Name, "_")) + 1, Len(C.Name) - InStr(C.Name, "_"))
            If TypeOf (C) Is HScrollBar Then
                ' A bar stays enabled when its index is at most ES1NEV minus 1. With ES1NEV = 3,
                ' indexes 0 to 2 are enabled and index 3 is disabled. With ES1NEV = 0, every bar
                ' is disabled.
                If Indice > ES1NEV - 1 Then
                    C.Enabled = False
                Else
                    C.Enabled = True
                End If
            End If
        Next

        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False


        For Each C In GroupBox3.Controls
            Indice = Mid(C.Name, (InStr(C.Name, "_")) + 1, Len(C.Name) - InStr(C.Name, "_"))
            If TypeOf (C) Is HScrollBar Then
                If Indice > ES1NEV - 1 Then
                    C.Enabled = False
                Else
                    C.Enabled = True
                End If
            End If
        Next

        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        For Each C In GroupBox4.Controls
            Indice = Mid(C.Name, (InStr(C.Name, "_")) + 1, Len(C.Name) - InStr(C.Name, "_"))
            If TypeOf (C) Is HScrollBar Then
                If Indice > ES1NEV - 1 Then
                    C.Enabled = False
                Else
                    C.Enabled = True
                End If
            End If
        Next

        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        For Each C In GroupBox5.Controls
            Indice = Mid(C.Name, (InStr(C.Name, "_")) + 1, Len(C.Name) - InStr(C.Name, "_"))
            If TypeOf (C) Is HScrollBar Then
                If Indice > ES1NEV - 1 Then
                    C.Enabled = False
                Else
                    C.Enabled = True
                End If
            End If
        Next


        ' GroupBox7 uses the same ES1NEV limit as the other boxes, although EnableNumeroScatole
        ' and EnableNumeroMixer do not change its maxima.
        For Each C In GroupBox7.Controls
            Indice = Mid(C.Name, (InStr(C.Name, "_")) + 1, Len(C.Name) - InStr(C.Name, "_"))
            If TypeOf (C) Is HScrollBar Then
                If Indice > ES1NEV - 1 Then
                    C.Enabled = False
                Else
                    C.Enabled = True
                End If
            End If
        Next

    End Sub

#End Region

End Class
