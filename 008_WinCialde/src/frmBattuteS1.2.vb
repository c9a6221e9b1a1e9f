' Shows two tables of sixty numbered entries each and keeps them filled from values written into
' two link labels. On load the form enables a one-shot timer, captions its controls through
' InitMessaggi and stays on top. The first tick calls Ondat for the numbers 9791–9850 and
' 9991–10050, and closing the form calls Offdat for the same numbers. While the form is open, each
' text change in Slabel0 or Slabel1 reads Slabel0 as an address and Slabel1 as a value, then
' writes the value into the matching Label2_n or Label6_n. The two number blocks in the timer, in
' the close handler and in the Select Case must stay aligned, because each offset 0–59 maps to
' label number offset plus one.
Partial Public Class frmBattuteS1
    Inherits System.Windows.Forms.Form

#Region "DichiarazioneEventi"
    ''' <summary>
    ''' Runs once when the form is first loaded; it only prepares captions and starts the timer,
    ''' leaving the Ondat calls to the first tick.
    ''' </summary>
    Private Sub frmBattuteS1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Ondat calls are not made here: they run later, on the first tick, after Load has
        ' returned.
        Timer1.Enabled = True
        InitMessaggi()
        ' Keeps this window above other windows that are not topmost while the values update.
        Me.TopMost = True
    End Sub
    ''' <summary>
    ''' Passes both tab pages and the title from Titolo to VisualizzaMessaggi, then captions the
    ''' entry controls in the two group boxes with column 4 of the Matrice row chosen by NumForm for
    ''' this form.
    ''' </summary>
    Sub InitMessaggi()

        'qui le variabili
        Dim Ctrl As Windows.Forms.Control
        ' The tab control must have at least two pages, since indexes 0 and 1 are read below; the
        ' pages go into the collection in tab order.
        Dim temp As New Collection

        'aggiunge gli elementi alla collezione
        temp.Add(TabControl1.TabPages(0))
        temp.Add(TabControl1.TabPages(1))

        'Stampa titolo e aggiunge collezione dei componenti
        VisualizzaMessaggi(temp, Titolo(Me))
        ' NumForm returns a Byte that is used as the first index into Matrice, so every caption
        ' below takes its text from the same row.
        Dim NumeroForm As Byte = NumForm(Me)
#Region "InizializzaNomiBattute"

        'disegna il testo delle battute da visualizzare con il numero di battuta
        For Each Ctrl In GroupBox2.Controls
            ' The sixth character of the name picks which controls get a caption, so each control
            ' in the group needs a name of at least six characters. For Label1_12, index 5 is "1",
            ' so it qualifies.
            If Ctrl.Name(5) = "1" Then
                ' Substring(7) drops the first seven characters, the prefix and the underscore:
                ' Label1_12 becomes "12", so the caption is the Matrice text, a space and 12.
                Ctrl.Text = Matrice(NumeroForm, 4) + " " + Ctrl.Name.Substring(7)
            End If
        Next
        For Each Ctrl In GroupBox3.Controls
            ' Same rule for the second group box, keyed on "5": Label5_3 gets the Matrice text
            ' followed by " 3".
            If Ctrl.Name(5) = "5" Then
                Ctrl.Text = Matrice(NumeroForm, 4) + " " + Ctrl.Name.Substring(7)
            End If
        Next

#End Region
    End Sub

#End Region

#Region "Gestione battute"
    ''' <summary>
    ''' The body runs only once, because it disables the timer before doing any work; later ticks
    ''' cannot repeat the 120 Ondat calls.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Integer counter; the sum with the base number stays well within range.
        Dim Contatore As Integer

        'disattiva il timer e predispone la comunicazione con i fotocolor
        Timer1.Enabled = False

        ' Offsets 0 to 59 give 60 numbers; 9791 + 59 = 9850, which is the upper bound of the first
        ' Case range in LabelA_TextChanged.
        For Contatore = 0 To 59
            Ondat(9791 + Contatore)
        Next
        ' 9991 + 59 = 10050, the upper bound of the second Case range.
        For Contatore = 0 To 59
            Ondat(9991 + Contatore)
        Next
    End Sub

    ''' <summary>
    ''' Mirrors the tick by calling Offdat on exactly the numbers the tick passed to Ondat; if the
    ''' form closes before the first tick, Offdat is still called for all 120.
    ''' </summary>
    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A Byte is wide enough, since the counter only reaches 60 when the loop ends.
        Dim Contatore As Byte
        'disattiva la comunicazione con i fotocolor
        For Contatore = 0 To 59
            ' Same first block as the tick: 9791 to 9850.
            Offdat(9791 + Contatore)

        Next
        For Contatore = 0 To 59
            ' Same second block as the tick: 9991 to 10050.
            Offdat(9991 + Contatore)

        Next

    End Sub

#End Region

#Region "GestioneVisualizzazione"
    ' attende il caricamento della form per assegnare i testi dichiarati nell'area link

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Holds the address read from Slabel0; Val turns empty or non-numeric text into 0, which
        ' matches neither Case range, so nothing is written.
        Dim BattutaSocietaVisitor As Long
        ' Holds the value read from Slabel1, which is copied into the chosen label as text.
        Dim PunteggioSocietaVisitor As Long

        ' sender is typed Object, so Enabled is read late-bound; only the label that raised the
        ' event is checked, not the other one.
        If sender.Enabled = False Then ' se il controllo è disattivo esce senza fare niente
            Exit Sub
        Else
            ' acquisisce la scrittura nel link della label attivata e ne organizza i contenuti in funzione del testo da visualizzare

            BattutaSocietaVisitor = Val(Slabel0.Text)
            ' Both labels are read again on every change of either, so when only Slabel0 changes,
            ' the value already in Slabel1 is written to the new address. The pair is consistent
            ' only after both texts are set.
            PunteggioSocietaVisitor = Val(Slabel1.Text)
            ' organizza i testi da visualizzare
            Select Case BattutaSocietaVisitor
#Region "PrimaSocietà"
                ' Addresses 9791–9850 fill Label2_1 to Label2_60. The label number is the address
                ' minus 9791 plus one, so 9795 gives offset 4 and Label2_5.
                Case 9791 To 9850 ' se è una battuta società di casa
                    ' The offset is always 0 to 59 here, because the outer Case has already
                    ' bounded the address.
                    Select Case BattutaSocietaVisitor - 9791
                        Case 0
                            ' The Long is converted to its decimal text, so 7 becomes "7"; a
                            ' fractional result from Val was already rounded to a whole number
                            ' when it was stored in the Long.
                            Label2_1.Text = PunteggioSocietaVisitor
                        Case 1
                            Label2_2.Text = PunteggioSocietaVisitor
                        Case 2
                            Label2_3.Text = PunteggioSocietaVisitor
                        Case 3
                            Label2_4.Text = PunteggioSocietaVisitor
                        Case 4
                            Label2_5.Text = PunteggioSocietaVisitor
                        Case 5
                            Label2_6.Text = PunteggioSocietaVisitor
                        Case 6
                            Label2_7.Text = PunteggioSocietaVisitor
                        Case 7
                            Label2_8.Text = PunteggioSocietaVisitor
                        Case 8
                            Label2_9.Text = PunteggioSocietaVisitor
                        Case 9
                            Label2_10.Text = PunteggioSocietaVisitor
                        Case 10
                            Label2_11.Text = PunteggioSocietaVisitor
                        Case 11
                            Label2_12.Text = PunteggioSocietaVisitor
                        Case 12
                            Label2_13.Text = PunteggioSocietaVisitor
                        Case 13
                            Label2_14.Text = PunteggioSocietaVisitor
                        Case 14
                            Label2_15.Text = PunteggioSocietaVisitor
                        Case 15
                            Label2_16.Text = PunteggioSocietaVisitor
                        Case 16
                            Label2_17.Text = PunteggioSocietaVisitor
                        Case 17
                            Label2_18.Text = PunteggioSocietaVisitor
                        Case 18
                            Label2_19.Text = PunteggioSocietaVisitor
                        Case 19
                            Label2_20.Text = PunteggioSocietaVisitor
                        Case 20
                            Label2_21.Text = PunteggioSocietaVisitor
                        Case 21
                            Label2_22.Text = PunteggioSocietaVisitor
                        Case 22
                            Label2_23.Text = PunteggioSocietaVisitor
                        Case 23
                            Label2_24.Text = PunteggioSocietaVisitor
                        Case 24
                            Label2_25.Text = PunteggioSocietaVisitor
                        Case 25
                            Label2_26.Text = PunteggioSocietaVisitor
                        Case 26
                            Label2_27.Text = PunteggioSocietaVisitor
                        Case 27
                            Label2_28.Text = PunteggioSocietaVisitor
                        Case 28
                            Label2_29.Text = PunteggioSocietaVisitor
                        Case 29
                            Label2_30.Text = PunteggioSocietaVisitor
                        Case 30
                            Label2_31.Text = PunteggioSocietaVisitor
                        Case 31
                            Label2_32.Text = PunteggioSocietaVisitor
                        Case 32
                            Label2_33.Text = PunteggioSocietaVisitor
                        Case 33
                            Label2_34.Text = PunteggioSocietaVisitor
                        Case 34
                            Label2_35.Text = PunteggioSocietaVisitor
                        Case 35
                            Label2_36.Text = PunteggioSocietaVisitor
                        Case 36
                            Label2_37.Text = PunteggioSocietaVisitor
                        Case 37
                            Label2_38.Text = PunteggioSocietaVisitor
                        Case 38
                            Label2_39.Text = PunteggioSocietaVisitor
                        Case 39
                            Label2_40.Text = PunteggioSocietaVisitor
                        Case 40
                            Label2_41.Text = PunteggioSocietaVisitor
                        Case 41
                            Label2_42.Text = PunteggioSocietaVisitor
                        Case 42
                            Label2_43.Text = PunteggioSocietaVisitor
                        Case 43
                            Label2_44.Text = PunteggioSocietaVisitor
                        Case 44
                            Label2_45.Text = PunteggioSocietaVisitor
                        Case 45
                            Label2_46.Text = PunteggioSocietaVisitor
                        Case 46
                            Label2_47.Text = PunteggioSocietaVisitor
                        Case 47
                            Label2_48.Text = PunteggioSocietaVisitor
                        Case 48
                            Label2_49.Text = PunteggioSocietaVisitor
                        Case 49
                            Label2_50.Text = PunteggioSocietaVisitor
                        Case 50
                            Label2_51.Text = PunteggioSocietaVisitor
                        Case 51
                            Label2_52.Text = PunteggioSocietaVisitor
                        Case 52
                            Label2_53.Text = PunteggioSocietaVisitor
                        Case 53
                            Label2_54.Text = PunteggioSocietaVisitor
                        Case 54
                            Label2_55.Text = PunteggioSocietaVisitor
                        Case 55
                            Label2_56.Text = PunteggioSocietaVisitor
                        Case 56
                            Label2_57.Text = PunteggioSocietaVisitor
                        Case 57
                            Label2_58.Text = PunteggioSocietaVisitor
                        Case 58
                            Label2_59.Text = PunteggioSocietaVisitor
                        Case 59
                            ' Offset 59, address 9850, is the last entry of the first block.
                            Label2_60.Text = PunteggioSocietaVisitor
                    End Select
#End Region

#Region "SeconDaSocietà"
                ' Addresses 9991–10050 fill Label6_1 to Label6_60 the same way: 10000 gives offset
                ' 9 and Label6_10.
                Case 9991 To 10050 ' se è una battuta società 1
                    ' Offsets again run 0 to 59. An address from 9851 to 9990, or above 10050,
                    ' matches no Case and leaves all labels unchanged.
                    Select Case BattutaSocietaVisitor - 9991
                        Case 0
                            Label6_1.Text = PunteggioSocietaVisitor
                        Case 1
                            Label6_2.Text = PunteggioSocietaVisitor
                        Case 2
                            Label6_3.Text = PunteggioSocietaVisitor
                        Case 3
                            Label6_4.Text = PunteggioSocietaVisitor
                        Case 4
                            Label6_5.Text = PunteggioSocietaVisitor
                        Case 5
                            Label6_6.Text = PunteggioSocietaVisitor
                        Case 6
                            Label6_7.Text = PunteggioSocietaVisitor
                        Case 7
                            Label6_8.Text = PunteggioSocietaVisitor
                        Case 8
                            Label6_9.Text = PunteggioSocietaVisitor
                        Case 9
                            Label6_10.Text = PunteggioSocietaVisitor
                        Case 10
                            Label6_11.Text = PunteggioSocietaVisitor
                        Case 11
                            Label6_12.Text = PunteggioSocietaVisitor
                        Case 12
                            Label6_13.Text = PunteggioSocietaVisitor
                        Case 13
                            Label6_14.Text = PunteggioSocietaVisitor
                        Case 14
                            Label6_15.Text = PunteggioSocietaVisitor
                        Case 15
                            Label6_16.Text = PunteggioSocietaVisitor
                        Case 16
                            Label6_17.Text = PunteggioSocietaVisitor
                        Case 17
                            Label6_18.Text = PunteggioSocietaVisitor
                        Case 18
                            Label6_19.Text = PunteggioSocietaVisitor
                        Case 19
                            Label6_20.Text = PunteggioSocietaVisitor
                        Case 20
                            Label6_21.Text = PunteggioSocietaVisitor
                        Case 21
                            Label6_22.Text = PunteggioSocietaVisitor
                        Case 22
                            Label6_23.Text = PunteggioSocietaVisitor
                        Case 23
                            Label6_24.Text = PunteggioSocietaVisitor
                        Case 24
                            Label6_25.Text = PunteggioSocietaVisitor
                        Case 25
                            Label6_26.Text = PunteggioSocietaVisitor
                        Case 26
                            Label6_27.Text = PunteggioSocietaVisitor
                        Case 27
                            Label6_28.Text = PunteggioSocietaVisitor
                        Case 28
                            Label6_29.Text = PunteggioSocietaVisitor
                        Case 29
                            Label6_30.Text = PunteggioSocietaVisitor
                        Case 30
                            Label6_31.Text = PunteggioSocietaVisitor
                        Case 31
                            Label6_32.Text = PunteggioSocietaVisitor
                        Case 32
                            Label6_33.Text = PunteggioSocietaVisitor
                        Case 33
                            Label6_34.Text = PunteggioSocietaVisitor
                        Case 34
                            Label6_35.Text = PunteggioSocietaVisitor
                        Case 35
                            Label6_36.Text = PunteggioSocietaVisitor
                        Case 36
                            Label6_37.Text = PunteggioSocietaVisitor
                        Case 37
                            Label6_38.Text = PunteggioSocietaVisitor
                        Case 38
                            Label6_39.Text = PunteggioSocietaVisitor
                        Case 39
                            Label6_40.Text = PunteggioSocietaVisitor
                        Case 40
                            Label6_41.Text = PunteggioSocietaVisitor
                        Case 41
                            Label6_42.Text = PunteggioSocietaVisitor
                        Case 42
                            Label6_43.Text = PunteggioSocietaVisitor
                        Case 43
                            Label6_44.Text = PunteggioSocietaVisitor
                        Case 44
                            Label6_45.Text = PunteggioSocietaVisitor
                        Case 45
                            Label6_46.Text = PunteggioSocietaVisitor
                        Case 46
                            Label6_47.Text = PunteggioSocietaVisitor
                        Case 47
                            Label6_48.Text = PunteggioSocietaVisitor
                        Case 48
                            Label6_49.Text = PunteggioSocietaVisitor
                        Case 49
                            Label6_50.Text = PunteggioSocietaVisitor
                        Case 50
                            Label6_51.Text = PunteggioSocietaVisitor
                        Case 51
                            Label6_52.Text = PunteggioSocietaVisitor
                        Case 52
                            Label6_53.Text = PunteggioSocietaVisitor
                        Case 53
                            Label6_54.Text = PunteggioSocietaVisitor
                        Case 54
                            Label6_55.Text = PunteggioSocietaVisitor
                        Case 55
                            Label6_56.Text = PunteggioSocietaVisitor
                        Case 56
                            Label6_57.Text = PunteggioSocietaVisitor
                        Case 57
                            Label6_58.Text = PunteggioSocietaVisitor
                        Case 58
                            Label6_59.Text = PunteggioSocietaVisitor
                        Case 59
                            ' Address 10050, the last of the second block, lands in Label6_60.
                            Label6_60.Text = PunteggioSocietaVisitor
                    End Select
#End Region
            End Select
        End If
    End Sub
#End Region

End Class
