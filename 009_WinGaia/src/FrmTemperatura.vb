''' <summary>
''' Shows and edits a set of numbered values (machine type, expansion type, enable bits and a series
''' of settings shown on scroll bars), with controls switched on or off by Connect, slaveC and
''' CodiceSchedaSlave. After loading, one timer tick calls Ondat for eighteen numbers and counts
''' them in contadati; closing the form calls Offdat for the same list. Each value arrives as a
''' number in Slabel0 and a value in Slabel1, and LabelA_TextChanged dispatches on the number while
''' NoWrite holds back the write handlers. When the user moves a scroll bar or toggle, its handler
''' picks an address pair and calls WriteControl. While Connect is set, TabControl1 stays locked
''' until contadati replies have been handled.
''' </summary>
Public Class FrmTemperatura
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private NoWrite As Boolean = True

    ''' <summary>
    ''' Bit mask of the two toggles: bit value 2 belongs to ENAB_1 and bit value 4 to ENAB_2, as
    ''' AbilitazioneT98_OnChange derives from the control names.
    ''' </summary>
    Private ABIL As Byte
    ''' <summary>
    ''' Set from number 4040; only the values 2 and 3 let SetAbiCaldaia2 enable anything.
    ''' </summary>
    Private TipoEspansione As Byte
    ''' <summary>
    ''' Bit value 128 of number 83; counts only when TipoMacchina is 1.
    ''' </summary>
    Private AbiGaiaDoppiaCaldaia As Boolean
    ''' <summary>
    ''' Bit value 64 of number 83; counts for TipoMacchina 4, 5, 7, 8 or 11.
    ''' </summary>
    Private AbiDoppiaCaldaia As Boolean


    ''' <summary>
    ''' Raised once before each Ondat call, so it reaches 18 after the tick; the reply counter in
    ''' LabelA_TextChanged is compared against it.
    ''' </summary>
    Private contadati As Byte
    Private contatore As Byte


    Private Sub FrmTemperatura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TopMost = True
        Me.MdiParent = MDIForm


        ' The tabs stay disabled until every requested value has come back; see the end of
        ' LabelA_TextChanged.
        If Connect Then
            Me.TabControl1.Enabled = False
        End If

        If slaveC Then
            Me.GroupBox2.Enabled = True
        Else
            Me.GroupBox2.Enabled = False
        End If
        ' With a connected slave, CodiceSchedaSlave 652 locks the 2_1 controls and any other code
        ' locks the 2_7 controls.
        If slaveC AndAlso Connect Then
            If CodiceSchedaSlave = 652 Then
                Me.Label4_1.Enabled = False
                Me.TextBox2_1.Enabled = False
                Me.HScrollBar2_1.Enabled = False
            Else
                Me.Label2_7.Enabled = False
                Me.TextBox2_7.Enabled = False
                Me.HScrollBar2_7.Enabled = False
            End If
        End If

        'inizializza i descrittori delle variabili
        InitMessaggi()
        ' Started only after the labels are initialised.
        Me.Timer1.Enabled = True

    End Sub

    'funzione che legge uno alla volta tutti i dati necessari
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stops itself first, so the list is requested once per form.
        Me.Timer1.Enabled = False

        ' contadati must be raised for every Ondat call; a request added without it would leave
        ' the tabs locked.
        contadati += 1
        Ondat(1)


        contadati += 1
        Ondat(247)
        contadati += 1
        Ondat(4038)
        contadati += 1
        Ondat(4040)
        contadati += 1
        Ondat(4145)
        contadati += 1
        Ondat(4146)
        contadati += 1
        Ondat(4147)
        contadati += 1
        Ondat(4148)
        contadati += 1
        Ondat(4149)
        contadati += 1
        Ondat(4150)
        contadati += 1
        Ondat(4151)

        contadati += 1
        Ondat(4152)

        contadati += 1
        Ondat(4863)

        contadati += 1
        Ondat(4864)

        contadati += 1
        Ondat(4898)

        contadati += 1
        Ondat(4115)

        contadati += 1
        Ondat(4901)
        contadati += 1
        ' SetAbiCaldaia2 runs for numbers 83, 1, 4040 and 4152, so the enable state is right
        ' whichever of them arrives last.
        Ondat(83)

    End Sub

    'se si chiude disattiva le variabili
    Private Sub FrmTemperatura_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Must list the same numbers as Timer1_Tick.
        Offdat(1)

        Offdat(247)
        Offdat(4038)
        Offdat(4040)
        Offdat(4145)
        Offdat(4146)
        Offdat(4147)
        Offdat(4148)
        Offdat(4149)
        Offdat(4150)
        Offdat(4151)
        Offdat(4152)
        Offdat(4863)
        Offdat(4864)
        Offdat(4898)
        Offdat(4115)
        Offdat(4901)
        Offdat(83)
    End Sub

    ''' <summary>
    ''' Abi is true only when TipoEspansione is 2 or 3 and either AbiGaiaDoppiaCaldaia is set with
    ''' TipoMacchina 1, or AbiDoppiaCaldaia is set with TipoMacchina 4, 5, 7, 8 or 11. Example:
    ''' TipoEspansione 3, TipoMacchina 7 and value 64 set in number 83 give True.
    ''' </summary>
    Private Sub SetAbiCaldaia2()
        Dim Abi As Boolean


        If TipoEspansione = 2 OrElse TipoEspansione = 3 Then
            If (AbiGaiaDoppiaCaldaia AndAlso TipoMacchina = 1) OrElse _
                (AbiDoppiaCaldaia AndAlso (TipoMacchina = 4 OrElse _
                                                        TipoMacchina = 5 OrElse _
                                                        TipoMacchina = 7 OrElse _
                                                        TipoMacchina = 8 OrElse _
                                                        TipoMacchina = 11)) Then
                Abi = True

            End If
        End If

        AbiCaldaiaExp(Abi)

        ' Standby 2 also needs the ENAB_1 bit: ABIL 6 with Abi True enables it, while ABIL 4 does
        ' not.
        AbiStandBy2((ABIL And 2) <> 0 AndAlso Abi)

    End Sub

    Private Sub AbiCaldaiaExp(ByVal P As Boolean)
        Me.Label1_1.Enabled = P
        Me.TextBox1_1.Enabled = P
        Me.HScrollBar1_1.Enabled = P
    End Sub

    Private Sub AbiStandBy2(ByVal P As Boolean)
        Me.Label4.Enabled = P
        Me.TextBox3.Enabled = P
        Me.HScrollBar3.Enabled = P
    End Sub

    ''' <summary>
    ''' Runs when either label's text changes and reads both, so the number and its value are taken
    ''' as a pair.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim NRead As Long
        Dim NName As Long
        Static Indice As Byte

        ' Disabled labels are ignored.
        If sender.Enabled = False Then
            Exit Sub
        End If

        ' Setting scroll bar values below raises ValueChanged, and this flag keeps those handlers
        ' from writing back what was just read.
        Me.NoWrite = True

        ' Val yields 0 for empty or non-numeric text, and 0 matches no case.
        NRead = Val(Slabel0.Text)
        NName = Val(Slabel1.Text)

        Select Case NRead

            Case 83
                ' The masked result is non-zero when the bit is set; for example, NName 192 sets
                ' both flags and NName 64 sets only AbiDoppiaCaldaia.
                AbiDoppiaCaldaia = NName And 64
                AbiGaiaDoppiaCaldaia = NName And 128
                SetAbiCaldaia2()

            Case 1
                TipoMacchina = NName

                ' Types 0 or above 11 match no case, so the previous maxima stay and both groups
                ' are disabled below.
                Select Case TipoMacchina
                    Case 3, 6, 9
                        Me.HScrollBar1_0.Maximum = 96
                        Me.HScrollBar1_1.Maximum = 70

                    Case 1, 2, 4, 5, 7, 8, 10
                        Me.HScrollBar1_0.Maximum = 110
                        Me.HScrollBar1_1.Maximum = 70

                    Case 11
                        Me.HScrollBar1_0.Maximum = 110
                        Me.HScrollBar1_1.Maximum = 110

                End Select

                If TipoMacchina = 0 OrElse TipoMacchina > 11 Then
                    Me.GroupBox1.Enabled = False
                    Me.GroupBox2.Enabled = False
                Else
                    Me.GroupBox1.Enabled = True
                    ' GroupBox2 is re-enabled only with slaveC, as in Load.
                    If slaveC Then Me.GroupBox2.Enabled = True
                End If

                modifyHscroll(Me)
                SetAbiCaldaia2()

            Case 247
                EditControl(Me.TextBox1_0, Me.HScrollBar1_0, NName, False, False)
            Case 4038
                EditControl(Me.TextBox1_1, Me.HScrollBar1_1, NName, False, False)

            Case 4040
                TipoEspansione = NName
                SetAbiCaldaia2()

            Case 4145
                EditControl(Me.TextBox2_0, Me.HScrollBar2_0, NName, True, False)

            Case 4146
                ' Unless the code is 652, the box shows the value minus 5 (NName 25 shows "20");
                ' with 652 the box shows "0" and the scroll bar is left as it was.
                If CodiceSchedaSlave <> 652 Then
                    EditControl(Me.TextBox2_1, Me.HScrollBar2_1, NName, False, False)
                    Me.TextBox2_1.Text = NName - 5
                Else
                    Me.TextBox2_1.Text = "0"
                End If


            Case 4147
                EditControl(Me.TextBox2_2, Me.HScrollBar2_2, NName, True, False)

            Case 4148
                EditControl(Me.TextBox2_3, Me.HScrollBar2_3, NName, False, False)

            Case 4149
                EditControl(Me.TextBox2_4, Me.HScrollBar2_4, NName, False, False)

            Case 4150
                EditControl(Me.TextBox2_5, Me.HScrollBar2_5, NName, False, False)

            Case 4151
                EditControl(Me.TextBox2_6, Me.HScrollBar2_6, NName, False, False)

            Case 4152
                ABIL = NName
                ' Bit value 4 drives ENAB_2, and bit value 2 drives ENAB_1 together with the
                ' controls for number 4863.
                If ABIL And 4 Then
                    Me.ENAB_2.Value = 1
                    Me.ENABL_2.Text = "On"
                Else
                    Me.ENAB_2.Value = 0
                    Me.ENABL_2.Text = "Off"
                End If
                If ABIL And 2 Then
                    Me.ENAB_1.Value = 1
                    Me.ENABL_0.Text = "On"

                    Me.Label5.Enabled = True
                    Me.TextBox2.Enabled = True
                    Me.HScrollBar2.Enabled = True

                Else
                    Me.ENAB_1.Value = 0
                    Me.ENABL_0.Text = "Off"

                    Me.Label5.Enabled = False
                    Me.TextBox2.Enabled = False
                    Me.HScrollBar2.Enabled = False

                End If
                SetAbiCaldaia2()

            Case 4863
                EditControl(Me.TextBox2, Me.HScrollBar2, NName, False, False)

            Case 4864
                EditControl(Me.TextBox3, Me.HScrollBar3, NName, False, False)

            Case 4898
                EditControl(Me.TextBox2_7, Me.HScrollBar2_7, NName, True, False)

            Case 4115
                ' Value 2 enables the 2_3, 2_4 and ENAB_2 controls, and enables 2_6 only when not
                ' connected or the code is 652; any other value disables the first three and
                ' always enables 2_6.
                If NName = 2 Then
                    Me.Label4_3.Enabled = True
                    Me.TextBox2_3.Enabled = True
                    Me.HScrollBar2_3.Enabled = True

                    Me.Label4_4.Enabled = True
                    Me.TextBox2_4.Enabled = True
                    Me.HScrollBar2_4.Enabled = True

                    Me.Label1.Enabled = True
                    Me.ENAB_2.Enabled = True
                    Me.ENABL_2.Enabled = True

                    If Not Connect OrElse CodiceSchedaSlave = 652 Then
                        Me.Label4_6.Enabled = True
                        Me.TextBox2_6.Enabled = True
                        Me.HScrollBar2_6.Enabled = True
                    Else
                        Me.Label4_6.Enabled = False
                        Me.TextBox2_6.Enabled = False
                        Me.HScrollBar2_6.Enabled = False
                    End If
                Else
                    Me.Label4_3.Enabled = False
                    Me.TextBox2_3.Enabled = False
                    Me.HScrollBar2_3.Enabled = False

                    Me.Label4_4.Enabled = False
                    Me.TextBox2_4.Enabled = False
                    Me.HScrollBar2_4.Enabled = False

                    Me.Label1.Enabled = False
                    Me.ENAB_2.Enabled = False
                    Me.ENABL_2.Enabled = False

                    Me.Label4_6.Enabled = True
                    Me.TextBox2_6.Enabled = True
                    Me.HScrollBar2_6.Enabled = True
                End If
            Case 4901
                ' The range 0 to 7 applies only when connected, with code 652 and value 2; all
                ' other cases use 1 to 30.
                If Connect AndAlso CodiceSchedaSlave = 652 AndAlso NName = 2 Then

                    Me.HScrollBar2_6.Minimum = 0

                    Me.HScrollBar2_6.Maximum = 7
                Else
                    Me.HScrollBar2_6.Minimum = 1
                    Me.HScrollBar2_6.Maximum = 30

                End If

        End Select

        ' Cleared after dispatch so user changes are written again.
        Me.NoWrite = False

        ' Indice is static, so it counts replies across calls and stops at contadati; for example,
        ' the 18th handled reply unlocks the tabs.
        If Connect Then
            If Indice < contadati Then
                Indice += 1

                If Indice = contadati Then
                    Me.TabControl1.Enabled = True
                    Exit Sub
                End If

            End If
        End If


    End Sub

    Private Sub TempSLAVE1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged
        If Me.NoWrite Then Exit Sub

        ' The write address is the number read in case 247 (&HF7), with &HF8 passed as NAddR.
        Valore = sender.Value
        NAdd = &HF7
        NAddR = &HF8
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub TempSLAVE1C2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_1.ValueChanged
        If Me.NoWrite Then Exit Sub
        Valore = sender.Value
        ' &HFC6 is 4038, the number that fills this scroll bar.
        NAdd = &HFC6
        NAddR = &HFC7
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub Slave2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2_0.ValueChanged, _
                                                                                                HScrollBar2_1.ValueChanged, _
                                                                                                HScrollBar2_2.ValueChanged, _
                                                                                                HScrollBar2_3.ValueChanged, _
                                                                                                HScrollBar2_4.ValueChanged, _
                                                                                                HScrollBar2_5.ValueChanged, _
                                                                                                HScrollBar2_6.ValueChanged, _
                                                                                                HScrollBar2_7.ValueChanged
        If Me.NoWrite Then Exit Sub
        Valore = sender.Value
        ' The index is the text after the first twelve characters of the name:
        ' "HScrollBar2_3".Substring(12) gives "3".
        Indice = sender.name.substring(12)

        ' Indices 0 to 6 map to &H1031 to &H1037 (numbers 4145 to 4151), each paired with an
        ' address eight higher; index 7 maps to &H1322 (4898) and &H1323.
        Select Case Indice
            Case 0
                NAdd = &H1031
                NAddR = &H1039
            Case 1
                NAdd = &H1032
                NAddR = &H103A
            Case 2
                NAdd = &H1033
                NAddR = &H103B
            Case 3
                NAdd = &H1034
                NAddR = &H103C

            Case 4
                NAdd = &H1035
                NAddR = &H103D
            Case 5
                NAdd = &H1036
                NAddR = &H103E
            Case 6
                NAdd = &H1037
                NAddR = &H103F

            Case 7
                NAdd = &H1322
                NAddR = &H1323
        End Select

        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub AbilitazioneT98_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_2.ValueChanged, ENAB_1.ValueChanged
        Dim Indice As Byte
        Dim patata As Byte

        If Me.NoWrite Then Exit Sub

        patata = sender.value
        ' "ENAB_1".Substring(5) gives "1", so 2 ^ 1 = 2 selects that toggle's bit in ABIL.
        Indice = sender.name.substring(5)

        ' Only the toggle's own bit changes: with ABIL 4, turning ENAB_1 on gives 6, and turning
        ' it off again gives 4.
        If patata = 1 Then
            ABIL = ABIL Or Math.Pow(2, Indice)
        Else
            ABIL = ABIL And Not Math.Pow(2, Indice)
        End If

        ' The whole mask goes to &H1038, the number 4152 it was read from, so the other toggle's
        ' bit keeps its value.
        NAdd = &H1038
        NAddR = &H1040
        WriteControl(NAdd, NAddR, ABIL)

    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        If Me.NoWrite Then Exit Sub

        Valore = HScrollBar2.Value
        ' &H12FF is 4863, the number read into this scroll bar.
        NAdd = &H12FF
        NAddR = &H1301
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub HScrollBar3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        If Me.NoWrite Then Exit Sub

        Valore = HScrollBar3.Value
        ' &H1300 is 4864, the number read into this scroll bar.
        NAdd = &H1300
        NAddR = &H1302
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    ''' <summary>
    ''' Called from Load before the timer starts, and public so it can also be run from outside the
    ''' form.
    ''' </summary>
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub


End Class
