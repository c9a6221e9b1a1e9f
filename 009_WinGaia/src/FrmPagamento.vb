' Shows and edits a machine's payment settings over the serial link. On load, a one-shot timer
' asks for each parameter address. Each reply arrives as an address/value pair in Slabel0 and
' Slabel1, and LabelA_TextChanged puts it into radio buttons, scroll bars, switches and check
' boxes, keeping copies of the bit masks in the fields. User edits go through the change handlers,
' which rebuild the raw value and send it with Routine.WriteControl to an address pair whose
' second number is always 19 above the first. Nowrite, set while a reply is being applied, stops
' those handlers from echoing received values back; the close box stays hidden until m counts 17
' handled replies, and closing the form calls Offdat on the same addresses.
#Region " Imports "

Imports System.Windows.Forms
Imports System.Windows.Forms.Form


#End Region ' Imports

Public Class FrmPagamento

#Region " Declarations "

    ''' <summary>
    ''' True only while the reply handler is applying a received value.
    ''' </summary>
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim Nowrite As Boolean = True ' Per discriminare l'arrivo del CNC di inizializzazione
    ''' <summary>
    ''' Decimal places last received at address 3152 (0 to 3). Money text boxes show the raw value
    ''' divided by 10^RPUNTO, so with RPUNTO 2 a raw 250 reads 2.5.
    ''' </summary>
    Dim RPUNTO As Integer
    ''' <summary>
    ''' Mask received at 3135. Only bit 0 is shown (on ENAG_0); a write sends the whole mask back
    ''' with just that bit changed.
    ''' </summary>
    Dim ENASGETT As Integer
    ''' <summary>
    ''' Mask received at 3141. Bits 0 to 7 map to ENAB_0 through ENAB_7, and bit 9 (value 512)
    ''' selects RB1 over RB0. Every MDB write sends the whole mask.
    ''' </summary>
    Dim ENAMDB As Integer
    ''' <summary>
    ''' Mask received at 3137. Only bit 3 (value 8) is shown, on ENAG_3; the other bits are kept and
    ''' written back unchanged.
    ''' </summary>
    Dim ENAEXE As Integer
    ''' <summary>
    ''' Mask received at 3150. Bits 0 to 4 map to CheckBox1 through CheckBox5.
    ''' </summary>
    Dim EXCHG As Integer
    ''' <summary>
    ''' Counts the replies that LabelA_TextChanged has handled. It goes back to 0 when it reaches 17
    ''' and the close box is restored.
    ''' </summary>
    Dim m As Integer

#End Region


#Region "Gestione Eventi"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the tick one-shot, so the request list is sent once per
        ' load.
        Timer1.Enabled = False

        ' Richiesta Stato Parametri Pagamento
        Seriale.Ondat(3152) ' Punto Decimale
        Seriale.Ondat(3132) ' Sistema Gettone
        Seriale.Ondat(3134) ' LivTimeout
        Seriale.Ondat(3135) ' LivPulse credito
        Seriale.Ondat(3136) ' LivPulse prezzo
        Seriale.Ondat(3137) ' Multivend
        Seriale.Ondat(3138) ' Resto subito
        Seriale.Ondat(3139) ' Importo Exact change esecutivo
        Seriale.Ondat(3140) ' Importo Exact change price holding
        Seriale.Ondat(3141) ' Configurazione MDB
        Seriale.Ondat(3150) ' Tubi in exact change

        ' Livello minimo Tubi 1 - 5
        For i As Byte = 0 To 4
            ' i from 0 to 4 asks for 3142 through 3146. The reply handler maps these to TextBox1_5
            ' through TextBox1_9.
            Seriale.Ondat(3142 + i)
        Next

        ' Token 1 - 3
        For i As Byte = 0 To 2
            ' i from 0 to 2 asks for 3147 through 3149. The reply handler maps these to
            ' TextBox1_10 through TextBox1_12.
            Seriale.Ondat(3147 + i)
        Next

    End Sub

    Private Sub FrmPagamento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Funzioni.modifyHscroll(Me)

        Me.MdiParent = MDIForm

        TabControl1.SelectTab(0)

        ' tolgo il box con la X
        Me.ControlBox = False

        ' Starting the timer here sends the requests after loading. The close box removed above
        ' stays hidden until 17 replies have been counted.
        Timer1.Enabled = True

        InitMessaggi()

    End Sub

    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub

    Private Sub FrmPagamento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Richiesta Stato Parametri Pagamento
        Seriale.Offdat(3152) ' Punto Decimale
        ' Together with the 3152 call above, this goes through the same addresses, in the same
        ' order, as Timer1_Tick. A parameter added there needs a matching Offdat here.
        Seriale.Offdat(3132) ' Sistema Gettone
        Seriale.Offdat(3134) ' LivTimeout
        Seriale.Offdat(3135) ' LivPulse credito
        Seriale.Offdat(3136) ' LivPulse prezzo
        Seriale.Offdat(3137) ' Multivend
        Seriale.Offdat(3138) ' Resto subito
        Seriale.Offdat(3139) ' Importo Exact change esecutivo
        Seriale.Offdat(3140) ' Importo Exact change price holding
        Seriale.Offdat(3141) ' Configurazione MDB
        Seriale.Offdat(3150) ' Tubi in exact change

        ' Livello minimo Tubi 1 - 5
        For i As Byte = 0 To 4
            Seriale.Offdat(3142 + i)
        Next

        ' Token 1 - 3
        For i As Byte = 0 To 2
            Seriale.Offdat(3147 + i)
        Next
    End Sub

    ''' <summary>
    ''' Slabel0 holds the address and Slabel1 the value. A change to either label re-reads both and
    ''' applies the pair.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim Indice As Long
        Dim Valore As Long


        ' When the label that changed is disabled, the reply is ignored, and Nowrite and m are
        ' left as they were.
        If sender.Enabled = False Then Exit Sub

        ' Verifica se arriva il pacchetto di Inizializzazione che deve essere considerato
        Nowrite = True

        ' Leggo numero del comando ricevuto
        Indice = Val(Slabel0.Text)
        ' Val turns non-numeric text into 0. An address of 0 matches no case, but the m check at
        ' the end still runs.
        Valore = Val(Slabel1.Text)

        ' Setting controls here raises their change handlers. Those handlers return at once
        ' because Nowrite is True, so a received value is not written back to the machine.
        Select Case Indice
            Case 3152
                ' Punto Decimale

                If Valore > 3 Then Nowrite = False : Exit Sub
                ' Values 0 to 3 check DEC_0 through DEC_3. A value above 3 has already left the
                ' method, with Nowrite cleared and m not counted.
                Select Case Valore
                    Case 0
                        DEC_0.Checked = True
                    Case 1
                        DEC_1.Checked = True
                    Case 2
                        DEC_2.Checked = True
                    Case 3
                        DEC_3.Checked = True
                End Select
                ' Text is rebuilt only when the decimal count changes. Bars 1_3, 1_4 and 1_10 to
                ' 1_12 hold raw minus 32768, so 32768 is added back. Bar 1_2 holds the raw value
                ' itself. Example: with RPUNTO going from 2 to 1, a bar value of -32518 gives raw
                ' 250 and the text changes from 2.5 to 25.
                If RPUNTO <> Valore Then
                    RPUNTO = Valore
                    TextBox1_2.Text = HScrollBar1_2.Value / 10 ^ RPUNTO
                    TextBox1_3.Text = (HScrollBar1_3.Value + 32768) / 10 ^ RPUNTO
                    TextBox1_4.Text = (HScrollBar1_4.Value + 32768) / 10 ^ RPUNTO
                    TextBox1_10.Text = (HScrollBar1_10.Value + 32768) / 10 ^ RPUNTO
                    TextBox1_11.Text = (HScrollBar1_11.Value + 32768) / 10 ^ RPUNTO
                    TextBox1_12.Text = (HScrollBar1_12.Value + 32768) / 10 ^ RPUNTO
                End If

            Case 3132
                ' Sistema di Gettone
                If Valore > 5 Then Nowrite = False : Exit Sub
                ' A value above 5 has already left the method. Any other value that is not 0 to 5
                ' matches no radio, and EDControlli leaves the control states as they were.
                Select Case Valore
                    Case 0
                        GEN_0.Checked = True
                    Case 1
                        GEN_1.Checked = True
                    Case 2
                        GEN_2.Checked = True
                    Case 3
                        GEN_3.Checked = True
                    Case 4
                        GEN_4.Checked = True
                    Case 5
                        GEN_5.Checked = True
                End Select
                ' InserterEd e Gettonatore
                EDControlli(Valore)
                ' Every case from here down adds one to m; the 3152 case does not.
                m = m + 1

            ' The value from 3136 goes to TextBox1_0 and HScrollBar1_0. This is the same pair that
            ' Valori_ValueChanged writes back for index 0.
            Case 3136
                ' Livello Timeout
                Routine.EditControl(TextBox1_0, HScrollBar1_0, Valore, True, False)
                m = m + 1

            Case 3134
                ' Livello timeout credito
                Routine.EditControl(TextBox1_1, HScrollBar1_1, Valore, False, False)
                m = m + 1

            ' After EditControl, the text is overwritten with the scaled value. With RPUNTO 2, a
            ' Valore of 125 shows as 1.25.
            Case 3138
                ' Livello pulse per Chiave 00000 al centavo
                Routine.EditControl(TextBox1_2, HScrollBar1_2, Valore, False, False)
                TextBox1_2.Text = Valore / 10 ^ RPUNTO
                m = m + 1

            ' This call passes True as its last argument, as do the calls for the bars that
            ' Valori_ValueChanged writes with +32768 (1_3, 1_4, 1_10 to 1_12). The text is scaled
            ' from Valore by RPUNTO.
            Case 3139
                ' Livello pulse per chiave xxxxx al pezzo
                Routine.EditControl(TextBox1_3, HScrollBar1_3, Valore, False, True)
                TextBox1_3.Text = Valore / 10 ^ RPUNTO
                m = m + 1

            Case 3140
                ' Livello pulse per chiave xxxxx-x.xx al decimo
                Routine.EditControl(TextBox1_4, HScrollBar1_4, Valore, False, True)
                TextBox1_4.Text = Valore / 10 ^ RPUNTO
                m = m + 1

            ' Subtracting 3142 gives 0 to 4, which selects TextBox1_5 through TextBox1_9.
            ' Costanti.Indice is shared, and the write handlers also overwrite it.
            Case 3142 To 3146
                ' Livello minimo Tubi 1 -> 5
                Costanti.Indice = Indice - 3142
                Select Case Costanti.Indice
                    Case 0
                        Routine.EditControl(TextBox1_5, HScrollBar1_5, Valore, False, False)

                    Case 1
                        Routine.EditControl(TextBox1_6, HScrollBar1_6, Valore, False, False)

                    Case 2
                        Routine.EditControl(TextBox1_7, HScrollBar1_7, Valore, False, False)

                    Case 3
                        Routine.EditControl(TextBox1_8, HScrollBar1_8, Valore, False, False)

                    Case 4
                        Routine.EditControl(TextBox1_9, HScrollBar1_9, Valore, False, False)

                End Select
                m = m + 1

            ' Subtracting 3147 gives 0 to 2, which selects TextBox1_10 through TextBox1_12. Each
            ' text is then scaled by RPUNTO, like the pulse levels.
            Case 3147 To 3149
                ' Limite credito per token
                Costanti.Indice = Indice - 3147
                Select Case Costanti.Indice
                    Case 0
                        Routine.EditControl(TextBox1_10, HScrollBar1_10, Valore, False, True)
                        TextBox1_10.Text = Valore / 10 ^ RPUNTO

                    Case 1
                        Routine.EditControl(TextBox1_11, HScrollBar1_11, Valore, False, True)
                        TextBox1_11.Text = Valore / 10 ^ RPUNTO

                    Case 2
                        Routine.EditControl(TextBox1_12, HScrollBar1_12, Valore, False, True)
                        TextBox1_12.Text = Valore / 10 ^ RPUNTO

                End Select
                m = m + 1

            Case 3135
                ' Parametri Generali Abilitazione
                ENASGETT = Valore
                ' Only bit 0 is tested. AbilitazioniGen sets index 0 as 2^0 = 1, so reading and
                ' writing use the same bit.
                If ENASGETT And &H1 Then
                    ENAG_0.Value = 1
                    ENAGL_0.Text = "On"
                Else
                    ENAG_0.Value = 0
                    ENAGL_0.Text = "Off"
                End If
                m = m + 1

            Case 3137
                ' Exact Change
                ENAEXE = Valore
                ' Only value 8 is tested. ENAG_3 writes 2^3 = 8, so reading and writing use the
                ' same bit.
                If ENAEXE And 8 Then
                    ENAG_3.Value = 1
                    ENAGL_3.Text = "On"
                Else
                    ENAG_3.Value = 0
                    ENAGL_3.Text = "Off"
                End If
                m = m + 1

            Case 3141
                ' Parametri MDB Abilitazione
                ENAMDB = Valore
                ' The tests &H1 through &H80 match 2^n for ENAB_n in AbilitazioniMDB, so ENAB_5,
                ' for example, is bit &H20.
                If ENAMDB And &H1 Then
                    ENAB_0.Value = 1
                    ENABL_0.Text = "On"
                Else
                    ENAB_0.Value = 0
                    ENABL_0.Text = "Off"
                End If
                If ENAMDB And &H2 Then
                    ENAB_1.Value = 1
                    ENABL_1.Text = "On"
                Else
                    ENAB_1.Value = 0
                    ENABL_1.Text = "Off"
                End If
                If ENAMDB And &H4 Then
                    ENAB_2.Value = 1
                    ENABL_2.Text = "On"
                Else
                    ENAB_2.Value = 0
                    ENABL_2.Text = "Off"
                End If
                If ENAMDB And &H8 Then
                    ENAB_3.Value = 1
                    ENABL_3.Text = "On"
                Else
                    ENAB_3.Value = 0
                    ENABL_3.Text = "Off"
                End If
                If ENAMDB And &H10 Then
                    ENAB_4.Value = 1
                    ENABL_4.Text = "On"
                Else
                    ENAB_4.Value = 0
                    ENABL_4.Text = "Off"
                End If
                If ENAMDB And &H20 Then
                    ENAB_5.Value = 1
                    ENABL_5.Text = "On"
                Else
                    ENAB_5.Value = 0
                    ENABL_5.Text = "Off"
                End If
                If ENAMDB And &H40 Then
                    ENAB_6.Value = 1
                    ENABL_6.Text = "On"
                Else
                    ENAB_6.Value = 0
                    ENABL_6.Text = "Off"
                End If
                If ENAMDB And &H80 Then
                    ENAB_7.Value = 1
                    ENABL_7.Text = "On"
                Else
                    ENAB_7.Value = 0
                    ENABL_7.Text = "Off"
                End If
                ' Bit 512 chooses which radio is checked. Checking one clears the other, and
                ' LSBMSB_Changed ignores both events while Nowrite is True.
                If ENAMDB And 512 Then
                    RB1.Checked = True
                Else : RB0.Checked = True
                End If
                m = m + 1

            Case 3150
                ' Tubi in exact change
                EXCHG = Valore
                ' Each check box mirrors one bit, from &H1 for CheckBox1 up to &H10 for CheckBox5.
                If EXCHG And &H1 Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If
                If EXCHG And &H2 Then
                    CheckBox2.Checked = True
                Else
                    CheckBox2.Checked = False
                End If
                If EXCHG And &H4 Then
                    CheckBox3.Checked = True
                Else
                    CheckBox3.Checked = False
                End If
                If EXCHG And &H8 Then
                    CheckBox4.Checked = True
                Else
                    CheckBox4.Checked = False
                End If
                If EXCHG And &H10 Then
                    CheckBox5.Checked = True
                Else
                    CheckBox5.Checked = False
                End If
                m = m + 1

        End Select

        ' From here on, edits are written. Within this class, only this handler clears Nowrite, so
        ' no user edit is sent before the first reply is handled.
        Nowrite = False
        ' After 17 counted replies the close box comes back and m restarts from 0, so a later
        ' round counts again from scratch.
        If m = 17 Then
            Me.ControlBox = True
            m = 0
        End If

    End Sub

    Private Sub Valori_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, _
    HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged, _
    HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_10.ValueChanged _
    , HScrollBar1_11.ValueChanged, HScrollBar1_12.ValueChanged
        Dim Cnc As Long

        ' This skips values that the reply handler is putting into the bars, and skips any change
        ' made before the first reply.
        If Nowrite = True Then Exit Sub

        Costanti.Nome = sender.Name
        Costanti.Valore = sender.Value
        ' The index is the text after the first "_". For "HScrollBar1_10", the "_" is at position
        ' 12, so Mid takes 14 - 12 = 2 characters from position 13, giving 10.
        Costanti.Indice = CInt(Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - (InStr(Costanti.Nome, "_"))))
        ' Each index maps to the address that the reply handler reads for that bar, plus a second
        ' address 19 higher.
        Select Case Costanti.Indice
            Case 0
                Cnc = Costanti.Valore
                Costanti.NAdd = 3136
                Costanti.NAddR = 3155
            Case 1
                Cnc = Costanti.Valore
                Costanti.NAdd = 3134
                Costanti.NAddR = 3153
            Case 2
                Cnc = Costanti.Valore
                Costanti.NAdd = 3138
                Costanti.NAddR = 3157
            Case 3
                ' Adding 32768 undoes the bar's offset. A bar value of -32518 sends 250.
                Cnc = Costanti.Valore + 32768
                Costanti.NAdd = 3139
                Costanti.NAddR = 3158
            Case 4
                Cnc = Costanti.Valore + 32768
                Costanti.NAdd = 3140
                Costanti.NAddR = 3159
            Case 5
                Cnc = Costanti.Valore
                ' Cases 5 to 9 count from 3142. Index 7 gives 3144 and 3163, the third tube.
                Costanti.NAdd = 3142 + (Costanti.Indice - 5)
                Costanti.NAddR = 3161 + (Costanti.Indice - 5)
            Case 6
                Cnc = Costanti.Valore
                Costanti.NAdd = 3142 + (Costanti.Indice - 5)
                Costanti.NAddR = 3161 + (Costanti.Indice - 5)
            Case 7
                Cnc = Costanti.Valore
                Costanti.NAdd = 3142 + (Costanti.Indice - 5)
                Costanti.NAddR = 3161 + (Costanti.Indice - 5)
            Case 8
                Cnc = Costanti.Valore
                Costanti.NAdd = 3142 + (Costanti.Indice - 5)
                Costanti.NAddR = 3161 + (Costanti.Indice - 5)
            Case 9
                Cnc = Costanti.Valore
                Costanti.NAdd = 3142 + (Costanti.Indice - 5)
                Costanti.NAddR = 3161 + (Costanti.Indice - 5)
            Case 10
                Cnc = Costanti.Valore + 32768
                ' Cases 10 to 12 count from 3147. Index 11 gives 3148 and 3167.
                Costanti.NAdd = 3147 + (Costanti.Indice - 10)
                Costanti.NAddR = 3166 + (Costanti.Indice - 10)
            Case 11
                Cnc = Costanti.Valore + 32768
                Costanti.NAdd = 3147 + (Costanti.Indice - 10)
                Costanti.NAddR = 3166 + (Costanti.Indice - 10)
            Case 12
                Cnc = Costanti.Valore + 32768
                Costanti.NAdd = 3147 + (Costanti.Indice - 10)
                Costanti.NAddR = 3166 + (Costanti.Indice - 10)
        End Select
        ' NAdd and NAddR are shared Costanti fields set just above. Only bars with index 0 to 12
        ' are wired to this handler, so one case always sets them.
        Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, Cnc)

    End Sub

    Private Sub SYSTEMPAY_Changed(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles GEN_0.CheckedChanged, GEN_1.CheckedChanged, GEN_2.CheckedChanged, GEN_3.CheckedChanged, GEN_4.CheckedChanged _
    , GEN_5.CheckedChanged

        If Nowrite = True Then Exit Sub
        ' CheckedChanged also fires on the radio that is losing its check. This test keeps only
        ' the newly selected one, so each switch makes one write.
        If sender.Checked = False Then Exit Sub

        Costanti.Nome = sender.Name
        ' The digit after "_" becomes the value sent, so GEN_4 writes 4 to 3132 and 3151.
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - (InStr(Costanti.Nome, "_")))
        Costanti.Valore = Val(Costanti.Indice)
        Costanti.NAdd = 3132
        Costanti.NAddR = 3151
        Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, Costanti.Valore)

    End Sub

    Private Sub PUNTODEC_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles DEC_0.CheckedChanged, DEC_1.CheckedChanged, _
    DEC_2.CheckedChanged, DEC_3.CheckedChanged
        Dim Timerw As Long
        Dim Pause As Long

        If Nowrite = True Then Exit Sub
        If sender.Checked = False Then Exit Sub

        Costanti.Nome = sender.Name
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - (InStr(Costanti.Nome, "_")))
        Dim Pun As Byte
        ' DEC_2 gives Pun 2, the same number that the reply handler reads back at 3152 to check
        ' DEC_2.
        Pun = Val(Costanti.Indice)
        Timerw = DateAndTime.Timer
        Pause = Timerw + 0.01
        Do
            Timerw = DateAndTime.Timer
        Loop While Timerw < Pause
        ' The write goes to 3133 with second address 3152, keeping the 19 gap. The reply handler
        ' reads the current setting from 3152.
        Costanti.NAdd = 3133
        Costanti.NAddR = 3152
        Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, Pun)

    End Sub

    Private Sub AbilitazioniGen_OnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles ENAG_0.ValueChanged, ENAG_3.ValueChanged ' 3135 3137
        Dim ENA As Byte
        Dim Appoggio As String

        If Nowrite = True Then Exit Sub

        Costanti.Nome = sender.Name
        ' The switch value is expected as 0 or 1. Any value other than 1 clears the bit.
        ENA = sender.Value

        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - (InStr(Costanti.Nome, "_")))
        Appoggio = Costanti.Indice
        Select Case Appoggio
            Case 0
                If ENA = 1 Then
                    ' ENAG_0 uses 2^0 = 1 and ENAG_3 uses 2^3 = 8. And Not clears only that bit,
                    ' so the other bits of the mask are kept.
                    ENASGETT = ENASGETT Or 2 ^ Costanti.Indice
                Else
                    ENASGETT = ENASGETT And Not (2 ^ Costanti.Indice)
                End If
                Costanti.NAdd = 3135
                Costanti.NAddR = 3154
                ' The full mask is sent, not just the changed bit.
                Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, ENASGETT)

            Case 3
                If ENA = 1 Then
                    ENAEXE = ENAEXE Or 2 ^ Costanti.Indice
                Else
                    ENAEXE = ENAEXE And Not (2 ^ Costanti.Indice)
                End If
                Costanti.NAdd = 3137
                Costanti.NAddR = 3156
                Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, ENAEXE)
        End Select

    End Sub

    Private Sub AbilitazioniMDB_OnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles ENAB_0.ValueChanged, ENAB_1.ValueChanged, ENAB_2.ValueChanged, ENAB_3.ValueChanged, ENAB_4.ValueChanged, _
   ENAB_5.ValueChanged, ENAB_6.ValueChanged, ENAB_7.ValueChanged
        Dim ENA As Byte
        Dim Appoggio As String

        If Nowrite = True Then Exit Sub

        Costanti.Nome = sender.Name
        ENA = sender.Value

        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - (InStr(Costanti.Nome, "_")))
        Appoggio = Costanti.Indice
        ' Every case does the same thing: index n sets or clears 2^n. Turning ENAB_5 on when the
        ' mask is &H201 gives &H221.
        Select Case Appoggio
            Case 0
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 1
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 2
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 3
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 4
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 5
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 6
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
            Case 7
                If ENA = 1 Then
                    ENAMDB = ENAMDB Or 2 ^ Costanti.Indice
                Else
                    ENAMDB = ENAMDB And Not (2 ^ Costanti.Indice)
                End If
        End Select
        Costanti.NAdd = 3141
        Costanti.NAddR = 3160
        ' The full mask is written, including bit 512 from the RB0/RB1 pair, so both handlers must
        ' share ENAMDB.
        Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, ENAMDB)

    End Sub

    Private Sub LSBMSB_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB0.CheckedChanged, RB1.CheckedChanged
        If Nowrite = True Then Exit Sub

        If sender.Checked = False Then Exit Sub

        ' RB0 clears bit 512 and RB1 sets it. A mask of &H203 becomes &H3 when RB0 is chosen.
        If (sender.name = "RB0") Then
            ENAMDB = ENAMDB And Not 512
        Else
            ENAMDB = ENAMDB Or 512
        End If

        Costanti.NAdd = 3141
        Costanti.NAddR = 3160
        Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, ENAMDB)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, _
   CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged

        If Nowrite = True Then Exit Sub
        Dim S As Object

        S = sender.name
        ' The sender is matched by control name. Only that box's bit is changed, and the rest of
        ' EXCHG is kept.
        Select Case S
            Case (CheckBox1.Name)
                If CheckBox1.Checked = True Then
                    EXCHG = EXCHG Or &H1
                Else
                    EXCHG = EXCHG And Not &H1
                End If
            Case (CheckBox2.Name)
                If CheckBox2.Checked = True Then
                    EXCHG = EXCHG Or &H2
                Else
                    EXCHG = EXCHG And Not &H2
                End If

            Case (CheckBox3.Name)
                If CheckBox3.Checked = True Then
                    EXCHG = EXCHG Or &H4
                Else
                    EXCHG = EXCHG And Not &H4
                End If

            Case (CheckBox4.Name)
                If CheckBox4.Checked = True Then
                    EXCHG = EXCHG Or &H8
                Else
                    EXCHG = EXCHG And Not &H8
                End If

            Case (CheckBox5.Name)
                If CheckBox5.Checked = True Then
                    EXCHG = EXCHG Or &H10
                Else
                    EXCHG = EXCHG And Not &H10
                End If

        End Select
        Costanti.NAdd = 3150
        Costanti.NAddR = 3169
        ' The whole five-bit mask goes out on every change.
        Routine.WriteControl(Costanti.NAdd, Costanti.NAddR, EXCHG)
    End Sub

    Private Sub EDControlli(ByVal Tipo As Integer)
        ' Tab page 1 is enabled only for types 4 and 5. A type outside 0 to 5 matches no case and
        ' leaves every control as it was.
        Select Case Tipo
            Case 0 ' Gettonatore
                TabControl1.TabPages(1).Enabled = False
                Label2.Enabled = True
                TextBox1_1.Enabled = True
                HScrollBar1_1.Enabled = True
                GroupBox7.Enabled = True
                Label3.Enabled = True
                ENAG_3.Enabled = True
                ENAGL_3.Enabled = True
                Label24.Enabled = True
                Label1.Enabled = False
                TextBox1_0.Enabled = False
                HScrollBar1_0.Enabled = False
                Label25.Enabled = False
                ENAG_0.Enabled = False
                ENAGL_0.Enabled = False
            Case 1
                ' Inserter executive
                TabControl1.TabPages(1).Enabled = False
                Label2.Enabled = False
                TextBox1_1.Enabled = False
                HScrollBar1_1.Enabled = False
                GroupBox7.Enabled = False
                Label3.Enabled = False
                ENAG_3.Enabled = False
                ENAGL_3.Enabled = False
                Label24.Enabled = False
                Label1.Enabled = False
                TextBox1_0.Enabled = False
                HScrollBar1_0.Enabled = False
                Label25.Enabled = True
                ENAG_0.Enabled = True
                ENAGL_0.Enabled = True
            Case 2
                ' Inserter ECS DIFF
                TabControl1.TabPages(1).Enabled = False
                Label2.Enabled = False
                TextBox1_1.Enabled = False
                HScrollBar1_1.Enabled = False
                GroupBox7.Enabled = False
                Label3.Enabled = False
                ENAG_3.Enabled = False
                ENAGL_3.Enabled = False
                Label24.Enabled = False
                Label1.Enabled = True
                TextBox1_0.Enabled = True
                HScrollBar1_0.Enabled = True
                Label25.Enabled = True
                ENAG_0.Enabled = True
                ENAGL_0.Enabled = True
            Case 3
                ' Inserter Price holding
                TabControl1.TabPages(1).Enabled = False
                Label2.Enabled = False
                TextBox1_1.Enabled = False
                HScrollBar1_1.Enabled = False
                GroupBox7.Enabled = False
                Label3.Enabled = False
                ENAG_3.Enabled = False
                ENAGL_3.Enabled = False
                Label24.Enabled = False
                Label1.Enabled = True
                TextBox1_0.Enabled = True
                HScrollBar1_0.Enabled = True
                Label25.Enabled = True
                ENAG_0.Enabled = True
                ENAGL_0.Enabled = True
            Case 4, 5 ' MDB
                TabControl1.TabPages(1).Enabled = True
                Label2.Enabled = True
                TextBox1_1.Enabled = True
                HScrollBar1_1.Enabled = True
                GroupBox7.Enabled = False
                Label3.Enabled = False
                ENAG_3.Enabled = True
                ENAGL_3.Enabled = True
                Label24.Enabled = True
                Label1.Enabled = False
                TextBox1_0.Enabled = False
                HScrollBar1_0.Enabled = False
                Label25.Enabled = True
                ENAG_0.Enabled = True
                ENAGL_0.Enabled = True
        End Select
    End Sub


#End Region

End Class
