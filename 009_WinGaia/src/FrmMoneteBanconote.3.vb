' Keeps the coin and banknote parameter values and enable masks of this form in step with numbered
' addresses passed to WriteControl, Ondat and Offdat. Each handler takes the digit suffix after
' the underscore in the sender's name as the slot index, 0 to 15, and turns it into an address
' offset or a bit of ABIMONETA or ABIBANCONOTE. Those two masks are shared between the enable
' handlers and EnableComponent, and every handler overwrites the shared Costanti fields before
' using them. Load disables both group boxes and starts Timer1, whose tick calls Ondat once over
' the same address list that FormClosed passes to Offdat. Handlers do nothing while NoWrite is
' set.
Partial Public Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables or disables every scroll bar and text box in one group box according to its bit in
    ''' the matching mask, leaving other control types untouched; an Address other than 3202 or 3236
    ''' changes nothing.
    ''' </summary>
    Private Sub EnableComponent(ByVal Address As Object)
        ' ----------------------------------------------------------------------------------------------
        ' Name.........: EnableComponent
        ' Function.....: Abilita il valore dell'Hscroll e della TextBox corrispondenti se abilitate
        ' ----------------------------------------------------------------------------------------------

        Select Case Address
            ' For the name "HScrollBar1_5" the underscore is at position 12, so Mid takes 13 - 12
            ' = 1 character from position 13 and the index is "5".
            Case 3202
                For Each ctr As Control In GroupBox1.Controls
                    If TypeOf ctr Is HScrollBar Then
                        Costanti.Nome = ctr.Name
                        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
                        ' The test is nonzero when the control's bit is set: with ABIMONETA = 40
                        ' (bits 3 and 5), index 5 gives 40 And 32 = 32 and the control is enabled,
                        ' while index 4 gives 40 And 16 = 0 and it is disabled.
                        If (ABIMONETA And 2 ^ CInt(Costanti.Indice)) Then
                            ctr.Enabled = True
                        Else
                            ctr.Enabled = False
                        End If
                    ElseIf TypeOf ctr Is TextBox Then
                        Costanti.Nome = ctr.Name
                        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
                        If (ABIMONETA And 2 ^ CInt(Costanti.Indice)) Then
                            ctr.Enabled = True
                        Else
                            ctr.Enabled = False
                        End If
                    End If
                Next

            ' Same logic as the coin group, but it uses GroupBox2 and the ABIBANCONOTE mask.
            Case 3236
                For Each ctr As Control In GroupBox2.Controls
                    If TypeOf ctr Is HScrollBar Then
                        Costanti.Nome = ctr.Name
                        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
                        If (ABIBANCONOTE And 2 ^ CInt(Costanti.Indice)) Then
                            ctr.Enabled = True
                        Else
                            ctr.Enabled = False
                        End If
                    ElseIf TypeOf ctr Is TextBox Then
                        Costanti.Nome = ctr.Name
                        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
                        If (ABIBANCONOTE And 2 ^ CInt(Costanti.Indice)) Then
                            ctr.Enabled = True
                        Else
                            ctr.Enabled = False
                        End If
                    End If
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Sets or clears one bit of ABIMONETA, where the bit is the ENAM suffix, and then writes the
    ''' whole mask, not only the changed bit.
    ''' </summary>
    Private Sub AbilitazioniMONETE_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAM_15.ValueChanged, ENAM_14.ValueChanged, ENAM_13.ValueChanged, ENAM_12.ValueChanged, ENAM_11.ValueChanged, ENAM_10.ValueChanged, ENAM_9.ValueChanged, ENAM_8.ValueChanged, ENAM_7.ValueChanged, ENAM_6.ValueChanged, ENAM_5.ValueChanged, ENAM_4.ValueChanged, ENAM_3.ValueChanged, ENAM_2.ValueChanged, ENAM_1.ValueChanged, ENAM_0.ValueChanged
        ' ----------------------------------------------------------------------------------------------
        ' Name.........: AbilitazioniMONETE_OnChange
        ' Function.....: Scrive l'abilitazioni delle monete
        ' ----------------------------------------------------------------------------------------------
        Dim Value As Byte

        If NoWrite Then Exit Sub

        Costanti.Nome = sender.Name     ' Salva il nome dell'oggetto
        Value = sender.value
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
        ' Only a value of exactly 1 sets the bit; any other value clears it, so ENAM_3 at 1 ORs in
        ' 8 and at 0 ANDs with Not 8.
        If Value = 1 Then
            ABIMONETA = ABIMONETA Or (2 ^ CInt(Costanti.Indice))
        Else
            ABIMONETA = ABIMONETA And (Not (2 ^ CInt(Costanti.Indice)))
        End If

        ' These are the same address that EnableComponent checks and that Timer1_Tick passes to
        ' Ondat, so the three places must keep the same number.
        Costanti.NAdd = 3202
        Costanti.NAddR = 3203

        Call WriteControl(Costanti.NAdd, Costanti.NAddR, ABIMONETA)

    End Sub

    ''' <summary>
    ''' Mirror of the coin handler for ABIBANCONOTE, written to 3236 and 3237.
    ''' </summary>
    Private Sub AbilitazioniBANCONOTE_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_15.ValueChanged, ENAB_14.ValueChanged, ENAB_13.ValueChanged, ENAB_12.ValueChanged, ENAB_11.ValueChanged, ENAB_10.ValueChanged, ENAB_9.ValueChanged, ENAB_8.ValueChanged, ENAB_7.ValueChanged, ENAB_6.ValueChanged, ENAB_5.ValueChanged, ENAB_4.ValueChanged, ENAB_3.ValueChanged, ENAB_2.ValueChanged, ENAB_1.ValueChanged, ENAB_0.ValueChanged
        ' ----------------------------------------------------------------------------------------------
        ' Name.........: AbilitazioniBANCONOTE_OnChange
        ' Function.....: Scrive l'abilitazioni delle banconote
        ' ----------------------------------------------------------------------------------------------
        Dim Value As Byte

        If NoWrite Then Exit Sub

        Costanti.Nome = sender.Name     ' Salva il nome dell'oggetto
        Value = sender.Value
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
        If Value = 1 Then
            ABIBANCONOTE = ABIBANCONOTE Or (2 ^ CInt(Costanti.Indice))
        Else
            ABIBANCONOTE = ABIBANCONOTE And (Not (2 ^ CInt(Costanti.Indice)))
        End If

        Costanti.NAdd = 3236
        Costanti.NAddR = 3237

        Call WriteControl(Costanti.NAdd, Costanti.NAddR, ABIBANCONOTE)

    End Sub


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' The timer is turned off first, so this block runs once per Load.
        Timer1.Enabled = False
        Ondat(3152)
        ' Covers the 16 coin value addresses 3170 to 3185, one per HScrollBar1 index.
        For i = 0 To 15
            Ondat(3170 + i)
        Next
        Ondat(3202)
        For i = 0 To 15
            Ondat(3204 + i)
        Next
        Ondat(3236)
        Ondat(3132)
    End Sub

    ''' <summary>
    ''' Calls Offdat on exactly the list that Timer1_Tick passes to Ondat; an address added to one
    ''' list needs adding to the other.
    ''' </summary>
    Private Sub FrmMoneteBanconote_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer
        Offdat(3152)
        For i = 0 To 15
            Offdat(3170 + i)
        Next
        Offdat(3202)
        For i = 0 To 15
            Offdat(3204 + i)
        Next
        Offdat(3236)
        Offdat(3132)
    End Sub

    ''' <summary>
    ''' Every group box control starts disabled. The Ondat calls are left to the timer tick, so they
    ''' run only after Load has returned.
    ''' </summary>
    Private Sub FrmMoneteBanconote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ----------------------------------------------------------------------------------------------
        Dim ctr As Control
        ' Function.....: Inizializzazioni della form parametri
        ' ----------------------------------------------------------------------------------------------

        modifyHscroll(Me)

        MdiParent = MDIForm

        ' Disabilita l'accesso ai componenti
        For Each ctr In GroupBox1.Controls
            ctr.Enabled = False
        Next
        For Each ctr In GroupBox2.Controls
            ctr.Enabled = False
        Next

        ' Inizializza Variabili
        Prima = True
        'Inizializza la form
        Timer1.Enabled = True
        InitMessaggi()
    End Sub


    ''' <summary>
    ''' Public wrapper so the labels can be refreshed from outside the form as well as at load.
    ''' </summary>
    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    ''' <summary>
    ''' Writes one coin scroll value: the index selects the pair of addresses and the value is
    ''' shifted before it is written.
    ''' </summary>
    Private Sub Monete_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_15.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_11.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_0.ValueChanged
        Dim Value2 As Long

        If NoWrite Then Exit Sub
        Costanti.Nome = sender.Name     ' Salva il nome dell'oggetto
        Costanti.Valore = sender.Value  ' Salva il valore dell'oggetto

        ' Estrae indici
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
        ' The 32768 offset moves the scroll value into a non-negative range: -32768 becomes 0 and
        ' 100 becomes 32868.
        Value2 = Costanti.Valore + 32768
        ' For HScrollBar1_4 the addresses are 3174 and 3190, so the two blocks of 16 addresses sit
        ' side by side.
        Costanti.NAdd = 3170 + CInt(Costanti.Indice)
        Costanti.NAddR = 3186 + CInt(Costanti.Indice)
        WriteControl(Costanti.NAdd, Costanti.NAddR, Value2)
    End Sub

    ''' <summary>
    ''' Same as Monete_ValueChanged for the banknote scroll bars, using a different address range.
    ''' </summary>
    Private Sub Banconote_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2_15.ValueChanged, HScrollBar2_14.ValueChanged, HScrollBar2_13.ValueChanged, HScrollBar2_12.ValueChanged, HScrollBar2_11.ValueChanged, HScrollBar2_10.ValueChanged, HScrollBar2_9.ValueChanged, HScrollBar2_8.ValueChanged, HScrollBar2_7.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_0.ValueChanged
        Dim Value2 As Long

        If NoWrite Then Exit Sub
        Costanti.Nome = sender.Name     ' Salva il nome dell'oggetto
        Costanti.Valore = sender.Value  ' Salva il valore dell'oggetto

        ' Estrae indici
        Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
        Value2 = Costanti.Valore + 32768
        ' For HScrollBar2_0 the addresses are 3204 and 3220, and for index 15 they are 3219 and
        ' 3235, just below the banknote mask address 3236.
        Costanti.NAdd = 3204 + CInt(Costanti.Indice)
        Costanti.NAddR = 3220 + CInt(Costanti.Indice)
        WriteControl(Costanti.NAdd, Costanti.NAddR, Value2)
    End Sub
End Class
