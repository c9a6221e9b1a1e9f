' Loads option values into the form one address/value pair at a time and writes two slider changes
' back out. LabelA_TextChanged reads an address from Slabel0 and a value from Slabel1. It routes
' the pair by address to text boxes, sliders and On/Off indicator pairs, and counts each handled
' event in k. When the count reaches 18 it calls EnableComponents once, which enables controls
' according to machine type and flags gathered while loading. Nowrite is set during loading so
' that the ValueChanged handlers of HS1_0 and HS1_1 exit early, and only changes made by the user
' reach WriteControl.
Partial Public Class FrmOpzioni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts handled events, not distinct addresses, so a repeated address also advances it; 23
    ''' addresses increment it, and the load step compares it with 18.
    ''' </summary>
    Dim k As Integer

    ''' <summary>
    ''' Modifica la corrispondente variabile in seguito alla modifica dell'etichetta NMI
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>Va a caricare nella textboc relativa il valore letto dall'etichetta che è 
    ''' stato modificato a seguito della conversione fra macchine diverse.
    ''' Il conteggio serve poi ad aggiornare 2 variabili legate alle 2 matrici Vega.</remarks>
    ''' <revision>
    ''' 04/04/2013: forzo "k"anche se Visible=false
    ''' 22/10/2014: inserito seriale manage for quality contatori
    ''' 05/07/2016: nuovo modo di gestire le costanti
    ''' 16/05/2017: inserito gestione restart per cambio automatico file lingua se necessario
    ''' </revision>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Both labels share this handler, and late binding reads Enabled from whichever raised the
        ' event; while the sender is disabled, text changes load nothing.
        If sender.Enabled = False Then Exit Sub
        ' Setting slider values or maxima below raises ValueChanged; this flag makes
        ' Lingue_ValueChanged and EvaDts_ValueChanged return without writing the loaded value
        ' back.
        Nowrite = True
        ' Val gives 0 for non-numeric text, which matches no Case, so such an event changes no
        ' control and does not advance k.
        Dim NTast As Long = Val(Slabel0.Text)
        Dim dato
        ' dato is untyped: numeric from Val when NUdat is 3 or less, otherwise the raw string,
        ' which the And tests and assignments below convert implicitly.
        If NUdat <= 3 Then dato = Val(Slabel1.Text) Else dato = Slabel1.Text
        Select Case NTast
            Case 170
                TextBox1_0.Text = dato
                ' Each plain text case stores the loaded value in both Text and Tag and resets the
                ' background to white.
                TextBox1_0.Tag = TextBox1_0.Text
                TextBox1_0.BackColor = Color.White
                k += 1
            Case 171
                TextBox1_1.Text = dato
                TextBox1_1.Tag = TextBox1_1.Text
                TextBox1_1.BackColor = Color.White
                k += 1
            Case 172
                ' Everything after Else on this single line belongs to the Else branch; with Cript
                ' set, the box only shows the mask, becomes read-only, and neither Text nor Tag
                ' receives the value.
                If Cript Then TextBox1_2.Text = "*****" : TextBox1_2.ReadOnly = True Else TextBox1_2.Text = dato : TextBox1_2.Tag = TextBox1_2.Text : TextBox1_2.BackColor = Color.White : TextBox1_2.ReadOnly = False
                k += 1
            Case 173
                If Cript Then TextBox1_3.Text = "*****" : TextBox1_3.ReadOnly = True Else TextBox1_3.Text = dato : TextBox1_3.Tag = TextBox1_3.Text : TextBox1_3.BackColor = Color.White : TextBox1_3.ReadOnly = False
                k += 1
            Case 175
                TextBox1_4.Text = dato
                TextBox1_4.Tag = TextBox1_4.Text
                TextBox1_4.BackColor = Color.White
                k += 1
            Case 176 'Valori standard min 60 max 180 (190 per slowment) -- SCALA di 5 (default = 60)
                EditControl(TextBox1_6, HS1_1, dato, 0, False)
                k += 1
            Case 186 To 191
                ' Maps addresses 186–191 to vLingua indices 0–5; for example, 188 fills
                ' vLingua(2).
                Dim i As Byte = NTast - 186
                vLingua(i) = dato
                ' Refreshes the language box here when address 174 has already been reported,
                ' while case 174 does it when all six names are present, so either arrival order
                ' ends with the name shown.
                If OkDat(174) Then
                    EditControl(TextBox1_5, HS1_0, nlingua, 0, False)
                    TextBox1_5.Text = vLingua(nlingua)
                End If
                k += 1
            Case 174 'Valori standard max=5 (o max =4 per 851)
                ' The count is raised before the range check so that an out-of-range value still
                ' counts toward the load.
                k += 1
                nlingua = dato
                ' A value above 6 pins HS1_0 at its Maximum and leaves the case; Nowrite stops
                ' this from being written back.
                If nlingua > 6 Then HS1_0.Value = HS1_0.Maximum : Exit Select
                ' When connected the name comes from vLingua; otherwise the text is a lista entry
                ' offset from startReturn plus the 1-based number, so nlingua 2 shows that entry
                ' followed by "3".
                If Connect Then
                    If OkDat(186) And OkDat(187) And OkDat(188) And OkDat(189) And OkDat(190) And OkDat(191) Then
                        TextBox1_5.Text = vLingua(nlingua)
                    End If
                Else
                    EditControl(TextBox1_5, HS1_0, nlingua, 0, False)
                    Dim retu As Integer = startReturn(Me)
                    TextBox1_5.Text = lista(retu + 7) + " " + CStr(nlingua + 1)
                End If
            Case 177 'Val standard 1+8+64+128+256 (2064) oppure (2072) o visualz1 vedovella
                tem = dato
                ' Each tested bit drives one indicator pair as 1/"On" or 0/"Off"; with 2064
                ' (2048+16), only ENAB_4 is On, because bits 1, 2, 4 and 256 are clear.
                If dato And 1 Then : ENAB_0.Value = 1 : ENABL_0.Text = "On" : Else : ENAB_0.Value = 0 : ENABL_0.Text = "Off" : End If
                If dato And 2 Then : ENAB_1.Value = 1 : ENABL_1.Text = "On" : Else : ENAB_1.Value = 0 : ENABL_1.Text = "Off" : End If
                If dato And 4 Then : ENAB_2.Value = 1 : ENABL_2.Text = "On" : Else : ENAB_2.Value = 0 : ENABL_2.Text = "Off" : End If
                If dato And 256 Then : ENAB_3.Value = 1 : ENABL_3.Text = "On" : Else : ENAB_3.Value = 0 : ENABL_3.Text = "Off" : End If
                If dato And 2048 Then : ENAB_4.Value = 1 : ENABL_4.Text = "On" : Else : ENAB_4.Value = 0 : ENABL_4.Text = "Off" : End If
                k += 1
            Case 4117 'VEGA MATRIX Special
                abiVega = dato
                ' Bits 8 and 16 drive the ENAZ_3/ENAZ_4 pairs, whose enabled state is decided by
                ' case 4901.
                If abiVega And 1 Then : ENAV_0.Value = 1 : ENAVL_0.Text = "On" : Else : ENAV_0.Value = 0 : ENAVL_0.Text = "Off" : End If
                If abiVega And 2 Then : ENAV_1.Value = 1 : ENAVL_1.Text = "On" : Else : ENAV_1.Value = 0 : ENAVL_1.Text = "Off" : End If
                If abiVega And 4 Then : ENAV_2.Value = 1 : ENAVL_2.Text = "On" : Else : ENAV_2.Value = 0 : ENAVL_2.Text = "Off" : End If
                If abiVega And 8 Then : ENAZ_3.Value = 1 : ENAZL_3.Text = "On" : Else : ENAZ_3.Value = 0 : ENAZL_3.Text = "Off" : End If
                If abiVega And 16 Then : ENAZ_4.Value = 1 : ENAZL_4.Text = "On" : Else : ENAZ_4.Value = 0 : ENAZL_4.Text = "Off" : End If
                k += 1
            Case 4119 'VEGA MATRIX Multiply row
                abiRow = dato
                ' Bits 1 through 64 map in order to ENAR_0..ENAR_6; for example, 5 turns on ENAR_0
                ' and ENAR_2 and turns off the rest.
                If abiRow And 1 Then : ENAR_0.Value = 1 : ENARL_0.Text = "On" : Else : ENAR_0.Value = 0 : ENARL_0.Text = "Off" : End If
                If abiRow And 2 Then : ENAR_1.Value = 1 : ENARL_1.Text = "On" : Else : ENAR_1.Value = 0 : ENARL_1.Text = "Off" : End If
                If abiRow And 4 Then : ENAR_2.Value = 1 : ENARL_2.Text = "On" : Else : ENAR_2.Value = 0 : ENARL_2.Text = "Off" : End If
                If abiRow And 8 Then : ENAR_3.Value = 1 : ENARL_3.Text = "On" : Else : ENAR_3.Value = 0 : ENARL_3.Text = "Off" : End If
                If abiRow And 16 Then : ENAR_4.Value = 1 : ENARL_4.Text = "On" : Else : ENAR_4.Value = 0 : ENARL_4.Text = "Off" : End If
                If abiRow And 32 Then : ENAR_5.Value = 1 : ENARL_5.Text = "On" : Else : ENAR_5.Value = 0 : ENARL_5.Text = "Off" : End If
                If abiRow And 64 Then : ENAR_6.Value = 1 : ENARL_6.Text = "On" : Else : ENAR_6.Value = 0 : ENARL_6.Text = "Off" : End If
                k += 1
            Case 4026 'Gleria e Dolomiti 
                tem1 = dato
                ' Only bit 128 is shown, while the full value is kept in tem1.
                If dato And 128 Then : ENAA_0.Value = 1 : ENAAL_0.Text = "On" : Else : ENAA_0.Value = 0 : ENAAL_0.Text = "Off" : End If
                k += 1
            Case 84  ' Alfa special
                abi2 = dato
                ' Bit 512 chooses between the two radio buttons, and checking one clears the
                ' other.
                If dato And 512 Then EVADTS_2.Checked = True Else EVADTS_1.Checked = True
                If abi2 And 4096 Then : ENAV_3.Value = 1 : ENAVL_3.Text = "On" : Else : ENAV_3.Value = 0 : ENAVL_3.Text = "Off" : End If
                If abi2 And 8192 Then : ENAV_5.Value = 1 : ENAVL_5.Text = "On" : Else : ENAV_5.Value = 0 : ENAVL_5.Text = "Off" : End If
                If abi2 And 16384 Then : ENAV_6.Value = 1 : ENAVL_6.Text = "On" : Else : ENAV_6.Value = 0 : ENAVL_6.Text = "Off" : End If
                If abi2 And 32768 Then : ENAV_7.Value = 1 : ENAVL_7.Text = "On" : Else : ENAV_7.Value = 0 : ENAVL_7.Text = "Off" : End If
                ' ENAB_5 is disabled again for Is303FAP machines in EnableComponents, whatever
                ' this bit says.
                If abi2 And 32 Then : ENAB_5.Value = 1 : ENABL_5.Text = "On" : Else : ENAB_5.Value = 0 : ENABL_5.Text = "Off" : End If
                k += 1
            Case 4911 'Vox special
                abi3 = dato
                If abi3 And 1 Then : ENAB3_0.Value = 1 : ENABL3_0.Text = "On" : Else : ENAB3_0.Value = 0 : ENABL3_0.Text = "Off" : End If
                k += 1
            Case 83 ' Uno special
                ' attiva is read by EnableComponents to enable or disable the ENAB_3 row.
                If dato And 4096 Then attiva = True Else attiva = False
                ' Yields 0 or 2, which is used below as a truth value.
                SensoreBicchiere = dato And 2
                ' GroupBox2 is enabled only after EnableComponents has run, so later updates apply
                ' the cup-sensor rule here; before that, EnableComponents applies the same rule
                ' itself.
                If GroupBox2.Enabled Then
                    If Is911(TipoMacchina) AndAlso SensoreBicchiere Then
                        NumericUpDown1.Enabled = True
                        Label18.Enabled = True
                    Else
                        NumericUpDown1.Enabled = False
                        Label18.Enabled = False
                    End If
                End If
                ' Bit 256 caps the language slider at 4 and otherwise allows 5.
                HS1_0.Maximum = If(dato And 256, 4, 5)
                k += 1
            Case 4879 ' Ruvi special
                ' Only 0 and 1 set the slider; any other value blanks the label and leaves ENAV_4
                ' unchanged.
                Select Case dato
                    Case 0
                        ENAV_4.Value = dato
                        ENAVL_4.Text = "Off"
                    Case 1
                        ENAV_4.Value = dato
                        ENAVL_4.Text = "On"
                    Case Else
                        ENAVL_4.Text = ""
                End Select
                k += 1
                'Uno special richiede il 652
            Case 4901 ' Kit special NO
                ' The ENAZ_3/ENAZ_4 rows are usable offline, or when connected to slave board 652
                ' and the value is 2.
                If Not Connect OrElse (CodiceSchedaSlave = 652 AndAlso dato = 2) Then
                    Label17.Enabled = True
                    ENAZ_3.Enabled = True
                    ENAZL_3.Enabled = True
                    Label16.Enabled = True
                    ENAZ_4.Enabled = True
                    ENAZL_4.Enabled = True
                Else
                    Label17.Enabled = False
                    ENAZ_3.Enabled = False
                    ENAZL_3.Enabled = False
                    Label16.Enabled = False
                    ENAZ_4.Enabled = False
                    ENAZL_4.Enabled = False
                End If
                k += 1
            Case 4903    ' kit special  NO
                ' NumericUpDown rejects a value outside its Minimum..Maximum range, and a failed
                ' conversion also throws; either way the label shows "---" and the control keeps
                ' its previous value.
                Try
                    NumericUpDown1.Value = dato
                    Label19.Text = NumericUpDown1.Value
                Catch
                    Label19.Text = "---"
                End Try
                k += 1
        End Select
        ' Cleared before EnableComponents so that later user edits on the sliders are sent again.
        Nowrite = False
        ' Incrementing past 18 keeps the test from matching on later events, so enabling runs once
        ' per load.
        If k = 18 Then EnableComponents() : k += 1
    End Sub

    ''' <summary>
    ''' Abilita i vari componenti in base alla macchina
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 21/02/2013: per 652 Connect componente NON abilitato
    ''' 15/10/2010: per Uno grande (2 vassoi e non 1) attiva KIT e DTM di zuppa
    ''' </history>  
    ''' <revision>
    ''' 27/03/2013: Ai zucchero assegnato codice taste+146
    '''  per Visz1 e Vedovella LUX nuova gestione dosi a 3 boiler
    ''' 27/09/2017: lo zucchero NON deve esere aggiornato se macchina 2 o 3 gusti Novità ceck 
    ''' 30/09/2019: 652 OLD: 2 boiler ovvero 3 comp per VendLux e Visz1
    ''' </revision>
    Sub EnableComponents()
        ' Enables every child of the three group boxes first, then disables exceptions, so each
        ' rule below must come after the blanket enable or it would be undone.
        Dim obj As Control
        For Each obj In GroupBox1.Controls
            obj.Enabled = True
        Next
        GroupBox2.Enabled = True
        For Each obj In GroupBox2.Controls
            obj.Enabled = True
        Next
        If Is303FAP(TipoMacchina) Then
            Label23.Enabled = False
            ENABL_5.Enabled = False
            ENAB_5.Enabled = False
        End If
        For Each obj In GroupBox3.Controls
            obj.Enabled = True
        Next
        ' The children of GroupBox3 stay enabled, but a disabled container makes them unusable, so
        ' slaveC alone decides whether that group works.
        If slaveC Then
            GroupBox3.Enabled = True
        Else
            GroupBox3.Enabled = False
        End If
        If Not IsExp(TipoMacchina) Then
            Label2_0.Enabled = False
            ENAB_0.Enabled = False
            ENABL_0.Enabled = False
        End If
        ' attiva is set from bit 4096 of address 83.
        If attiva Then
            Label1.Enabled = True
            ENAB_3.Enabled = True
            ENABL_3.Enabled = True
        Else
            Label1.Enabled = False
            ENAB_3.Enabled = False
            ENABL_3.Enabled = False
        End If
        ' These are the indicators loaded from address 84 bits 4096–32768; they stay usable
        ' offline or with slave board 652.
        If Connect AndAlso CodiceSchedaSlave <> 652 Then
            Label12.Enabled = False
            ENAV_3.Enabled = False
            ENAVL_3.Enabled = False
            Label2.Enabled = False
            ENAV_5.Enabled = False
            ENAVL_5.Enabled = False
            Label14.Enabled = False
            ENAV_6.Enabled = False
            ENAVL_6.Enabled = False
            Label15.Enabled = False
            ENAV_7.Enabled = False
            ENAVL_7.Enabled = False
        Else
            Label12.Enabled = True
            ENAV_3.Enabled = True
            ENAVL_3.Enabled = True
            Label2.Enabled = True
            ENAV_5.Enabled = True
            ENAVL_5.Enabled = True
            Label14.Enabled = True
            ENAV_6.Enabled = True
            ENAVL_6.Enabled = True
            Label15.Enabled = True
            ENAV_7.Enabled = True
            ENAVL_7.Enabled = True
        End If
        ' Repeats the rule from case 83, because the blanket enable of GroupBox2 above has just
        ' enabled NumericUpDown1.
        If Is911(TipoMacchina) AndAlso SensoreBicchiere Then
            NumericUpDown1.Enabled = True
            Label18.Enabled = True
        Else
            NumericUpDown1.Enabled = False
            Label18.Enabled = False
        End If
    End Sub

    ''' <summary>Aggiorna le variabili per l'invio al micro</summary>
    ''' <remarks></remarks>
    Private Sub Lingue_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HS1_0.ValueChanged
        ' Values loaded by LabelA_TextChanged return here, so only user moves are sent.
        If Nowrite Then Exit Sub
        ' Nome, Valore, NAdd and NAddR are form-level fields filled before WriteControl is called;
        ' the language slider pairs address 174 with 182.
        Nome = sender.Name
        Valore = sender.Value
        NAdd = 174
        NAddR = 182
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    ''' <summary>
    ''' Mirrors Lingue_ValueChanged for HS1_1, the slider loaded from address 176.
    ''' </summary>
    Private Sub EvaDts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HS1_1.ValueChanged
        If Nowrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        ' Sends with address 176 paired with 184.
        NAdd = 176
        NAddR = 184
        WriteControl(NAdd, NAddR, Valore)
    End Sub

End Class
