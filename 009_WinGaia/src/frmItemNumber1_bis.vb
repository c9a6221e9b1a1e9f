Public Class frmItemNumber1_bis

    Dim NoWrite As Boolean
    Dim contatore As Integer
    Dim caricati(23) As Boolean
    Private Sub frmItemNumber1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' IL LOAD SERVE SOLO PER INIZIALIZZARE E MOSTRARE IL FORM...NON DEVE FARE ALTRO, SOPRATTUTTO NON DEVE SCRIVERE SULLA SERIALE!!!

        ' DI SOLITO LO UTILIZZO PER CARICARE GLI EVENTUALI PARAMETRI CHE RIGUARDANO LO SPECIFICO FORM
        Call modifyHscroll(Me)
        Control.CheckForIllegalCrossThreadCalls = False
        ' questa riga serve per disabilitare i controlli e cioè impedire di inviare valori al crio
        For Each c As Control In Me.GroupBox1.Controls
            ' Sliders stay disabled until LabelA_TextChanged has counted 24 values. This stops a
            ' slider at its default 0 from being written before the real value is known.
            If c.Name.Contains("HScrollBar1") Then c.Enabled = False
        Next
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
        Me.MdiParent = MDIForm
    End Sub
    ''' <summary>
    ''' Runs after AggiornaLabel and appends a space and the row number to each Label1_ text.
    ''' Calling it again appends the number a second time.
    ''' </summary>
    Public Sub InitMessaggi()
        Dim i As Integer
        Dim nomelabel As String
        AggiornaLabel(Me)
        For i = 1 To 24
            nomelabel = "Label1_" & i
            For Each ctrl As Object In Me.GroupBox1.Controls
                If TypeOf (ctrl) Is Label And ctrl.Name = nomelabel Then
                    ctrl.Text = ctrl.Text + " " + CStr(i)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Calls Offdat on the same two address ranges that Timer1_Tick passed to Ondat.
    ''' </summary>
    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        ' problema...rientrati dal null al val...perchè non vengono considerati necessariamente.
        For i = 0 To 23
            Offdat(324 + i)
            Offdat(348 + i)
        Next i
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim i As Long
        Dim ind As Long
        ' è il form aperto salvo
        ' brutta vendetta...se è aperto sto form non fare nulla...!!!
        If sender.Enabled = False Then
            Exit Sub
        End If
        ' While controller values are copied into the sliders, NoWrite keeps
        ' ItemNumber_ValueChanged from writing them straight back.
        NoWrite = True
        ind = Val(Slabel0.Text)
        i = Val(Slabel1.Text)
        Select Case ind
            Case 324 To 347
                If Not caricati(CInt(ind - 324)) Then
                    caricati(CInt(ind - 324)) = True
                    contatore += 1
                End If
                ' Values over 254 are skipped because every slider's Maximum is 254.
                If i > 254 Then
                    Exit Select
                End If
                ' Addresses 324 to 347 map to sliders 1 to 24. For example, address 330 gives case
                ' 6, which is slider 7.
                Select Case CByte(ind - 324)
                    Case 0
                        Label2_1.Text = i
                        HScrollBar1_1.Value = i
                    Case 1
                        Label2_2.Text = i
                        HScrollBar1_2.Value = i
                    Case 2
                        Label2_3.Text = i
                        HScrollBar1_3.Value = i
                    Case 3
                        Label2_4.Text = i
                        HScrollBar1_4.Value = i
                    Case 4
                        Label2_5.Text = i
                        HScrollBar1_5.Value = i
                    Case 5
                        Label2_6.Text = i
                        HScrollBar1_6.Value = i
                    Case 6
                        Label2_7.Text = i
                        HScrollBar1_7.Value = i
                    Case 7
                        Label2_8.Text = i
                        HScrollBar1_8.Value = i
                    Case 8
                        Label2_9.Text = i
                        HScrollBar1_9.Value = i
                    Case 9
                        Label2_10.Text = i
                        HScrollBar1_10.Value = i
                    Case 10
                        Label2_11.Text = i
                        HScrollBar1_11.Value = i
                    Case 11
                        Label2_12.Text = i
                        HScrollBar1_12.Value = i
                    Case 12
                        Label2_13.Text = i
                        HScrollBar1_13.Value = i
                    Case 13
                        Label2_14.Text = i
                        HScrollBar1_14.Value = i
                    Case 14
                        Label2_15.Text = i
                        HScrollBar1_15.Value = i
                    Case 15
                        Label2_16.Text = i
                        HScrollBar1_16.Value = i
                    Case 16
                        Label2_17.Text = i
                        HScrollBar1_17.Value = i
                    Case 17
                        Label2_18.Text = i
                        HScrollBar1_18.Value = i
                    Case 18
                        Label2_19.Text = i
                        HScrollBar1_19.Value = i
                    Case 19
                        Label2_20.Text = i
                        HScrollBar1_20.Value = i
                    Case 20
                        Label2_21.Text = i
                        HScrollBar1_21.Value = i
                    Case 21
                        Label2_22.Text = i
                        HScrollBar1_22.Value = i
                    Case 22
                        Label2_23.Text = i
                        HScrollBar1_23.Value = i
                    Case 23
                        Label2_24.Text = i
                        HScrollBar1_24.Value = i
                End Select
            Case Else
                ' Messaggio errato
        End Select
        ' Only the exact count of 24 enables the sliders, so it happens once; later messages push
        ' the counter past 24 and skip this. Each slider address 324 to 347 counts only once.
        If contatore = 24 Then
            For Each c As Control In Me.GroupBox1.Controls
                If c.Name.Contains("HScrollBar1") Then
                    c.Enabled = True
                End If
            Next
        End If
        NoWrite = False
    End Sub

    ''' <summary>
    ''' This runs a single time, 50 ms after load, because it disables its own timer. It calls Ondat
    ''' for addresses 324 to 347 and for 348 to 371.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim a As Integer
        ' problema...rientrati dal null al val...perchè non vengono considerati necessariamente.
        Timer1.Enabled = False
        For a = 0 To 23
            Ondat(324 + a)
            Ondat(348 + a)
        Next a
    End Sub

    Private Sub ItemNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, _
    HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, _
    HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged, _
    HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, _
    HScrollBar1_9.ValueChanged, HScrollBar1_10.ValueChanged, _
    HScrollBar1_11.ValueChanged, HScrollBar1_12.ValueChanged, _
    HScrollBar1_13.ValueChanged, HScrollBar1_14.ValueChanged, _
    HScrollBar1_15.ValueChanged, HScrollBar1_16.ValueChanged, _
    HScrollBar1_17.ValueChanged, HScrollBar1_18.ValueChanged, _
    HScrollBar1_19.ValueChanged, HScrollBar1_20.ValueChanged, _
    HScrollBar1_21.ValueChanged, HScrollBar1_22.ValueChanged, _
    HScrollBar1_23.ValueChanged, HScrollBar1_24.ValueChanged
        ' Set only while incoming values are applied, so only user moves are written.
        If NoWrite = True Then
            Exit Sub
        End If
        ' Precisazioni sulle variabile :
        ' Costanti.Nome   = nome dello scrollbarr
        ' Costanti.Valore = valore dello scrollbarr
        ' Costanti.Indice = indice numerico del parametro
        ' Costanti.NAdd   = indirizzo da dare al PLC
        ' Messaggio da inviare al PLC :
        ' NAdd            = indirizzo del PLC
        ' NAddR           = rotazione dell'indirizzo (sempre 0)
        ' Valore          = valore per la variabile
        ' Definizioni di Indirizzo :
        Costanti.Nome = sender.Name
        ' The value range is 0 to 254, the limits of the slider.
        Costanti.Valore = sender.Value
        ' Codice per ricavare solo la parte numerica del parametro
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
        ' This is the inverse of the mapping in LabelA_TextChanged. For example, slider 7 writes
        ' to address 330.
        Costanti.NAdd = 324 + CInt(Costanti.Indice) - 1
        Costanti.NAddR = 0
        ' Invio del valore al PLC :
        Call WriteControl(Costanti.NAdd, Costanti.NAddR, Costanti.Valore)
        '  fine invio
    End Sub

End Class
