''' <summary>
''' Prices, built on ObsaRa's FrmPrezzi: one word per row from EPMA_PREZ1, written back with its RAM
''' twin from RAMA_PREZ1 and shown with the decimal point of entry 3152 (RPUNTO). The rows stay
''' locked until every value has come. FrmPrezziSel, FrmPrezziBricco, FrmSconti and FrmScontiKey
''' are this layout with their own entries (see Voci).
''' </summary>
Public Class FrmPrezzi

    ''' <summary>
    ''' First entry, first RAM twin and number of rows; rows past the last entry are hidden.
    ''' </summary>
    Protected Voce As Integer = EPMA_PREZ1
    Protected Gemello As Integer = RAMA_PREZ1
    Protected Numero As Integer = RAMA_PREZ1 - EPMA_PREZ1
    Dim NoWrite As Boolean
    Dim Arrivati As Integer

    ''' <summary>
    ''' Gives a form of this layout its entries, its name and title, and the caption of its rows.
    ''' </summary>
    Protected Sub Voci(ByVal Primo As Integer, ByVal PrimoRam As Integer, ByVal Quanti As Integer, ByVal Nome As String, ByVal Titolo As String, ByVal Dicitura As String)
        Voce = Primo : Gemello = PrimoRam : Numero = Quanti
        Name = Nome : Text = Titolo : GroupBox1.Text = Titolo
        For i = 1 To 50
            Riga("Label", i).Text = Dicitura
        Next
    End Sub

    ''' <summary>
    ''' The control of row i: "Label", "TextBox_" or "HScrollBar_".
    ''' </summary>
    Private Function Riga(ByVal Nome As String, ByVal i As Integer) As Object
        Return Controls.Find(Nome & i, True)(0)
    End Function

    Private Sub FrmPrezzi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MdiParent = MDIForm
        modifyHscroll(Me)
        For i = 1 To Math.Max(Numero, 50)
            If i <= Numero Then
                AddHandler CType(Riga("HScrollBar_", i), HScrollBar).ValueChanged, AddressOf Prezzo_ValueChanged
            Else
                Riga("Label", i).Visible = False : Riga("TextBox_", i).Visible = False : Riga("HScrollBar_", i).Visible = False
            End If
        Next
        EnabComp(False)
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
        ' As the sister: the 50 numbered rows get their number; an extra row keeps its text.
        For i = 1 To Math.Min(Numero, 50)
            Riga("Label", i).Text &= " " & i
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs once, 50 ms after Load: the decimal point, then every row.
        Timer1.Enabled = False
        Seriale.Ondat(RAMA_PUNTO)
        For i = 0 To Numero - 1
            Seriale.Ondat(Voce + i)
        Next
    End Sub

    Private Sub FrmPrezzi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(RAMA_PUNTO)
        For i = 0 To Numero - 1
            Seriale.Offdat(Voce + i)
        Next
    End Sub

    ''' <summary>
    ''' As the sister's EnabComp: the group boxes hold every row.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        For Each c As Control In Controls
            If TypeOf c Is GroupBox Then c.Enabled = flag
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim nad, dato As Long
        Dim i As Integer

        If sender.Enabled = False Then Exit Sub
        ' The bars' ValueChanged does not write back what is only being shown.
        NoWrite = True
        nad = Val(Slabel0.Text)
        dato = Val(Slabel1.Text)
        Select Case nad
            Case RAMA_PUNTO
                ' As the sister: more than 3 decimals leaves the rows as they are. Rows already
                ' shown are shown again with the new decimals (the bar holds the value - 32768).
                If dato <= 3 Then
                    RPUNTO = dato
                    For i = 1 To Numero
                        If Riga("TextBox_", i).Text <> "" Then Riga("TextBox_", i).Text = (Riga("HScrollBar_", i).Value + 32768) / 10 ^ RPUNTO
                    Next
                End If
            Case Voce To Voce + Numero - 1
                i = nad - Voce + 1
                EditControl(Riga("TextBox_", i), Riga("HScrollBar_", i), dato, False, True)
                Riga("TextBox_", i).Text = dato / 10 ^ RPUNTO
                Arrivati += 1
                If Arrivati = Numero Then EnabComp(True)
        End Select
        NoWrite = False
    End Sub

    Private Sub Prezzo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NoWrite Then Exit Sub
        ' The row is the number after "_" in the bar's name; the bar holds the value - 32768.
        Dim i As Integer = Mid(sender.Name, InStr(sender.Name, "_") + 1)
        Costanti.NAdd = Voce + i - 1
        Costanti.NAddR = Gemello + i - 1
        WriteControl(Costanti.NAdd, Costanti.NAddR, sender.Value + 32768)
    End Sub

End Class

''' <summary>
''' Selection prices: FrmPrezzi on the entries from EPMA_PREZZOSEL (RAM twins from RAMA_PREZZOSEL).
''' </summary>
Public Class FrmPrezziSel
    Inherits FrmPrezzi
    Public Sub New()
        Voci(EPMA_PREZZOSEL, RAMA_PREZZOSEL, RAMA_PREZZOSEL - EPMA_PREZZOSEL, "FrmPrezziSel", "Prezzi Selezioni", "Prezzo")
    End Sub
End Class

''' <summary>
''' Jug prices: FrmPrezzi on the entries from EPMA_PREZZOBRI (RAM twins from RAMA_PREZZOBRI).
''' </summary>
Public Class FrmPrezziBricco
    Inherits FrmPrezzi
    Public Sub New()
        Voci(EPMA_PREZZOBRI, RAMA_PREZZOBRI, RAMA_PREZZOBRI - EPMA_PREZZOBRI, "FrmPrezziBricco", "Prezzi Bricco", "Prezzo")
    End Sub
End Class
