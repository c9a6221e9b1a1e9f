''' <summary>
''' Battute prova caldo (read only): the 24 not resettable counters and their total on the first
''' tab, the 24 resettable ones and their total on the second. The counters are shown with the
''' machine's decimal point (RAMA_PUNTO), the totals as received. It is WinCialde's frmProvaS1
''' (60 rows a tab) with the rows past the 24th hidden. frmGratisCaldo and frmBricco are this form
''' with their own entries (see Voci).
''' </summary>
Public Class frmProvaCaldo
    Inherits frmProvaS1

    Public Sub New()
        Voci(Voce, VoceA, Totale, TotaleA, "frmProvaCaldo", "Prova Caldo", "Battute Prova")
        For Each g In {GroupBox2, GroupBox3}
            For Each Ctrl As Control In g.Controls
                If Ctrl.Name(5) = "1" Or Ctrl.Name(5) = "5" Then Ctrl.Text = "Selezione"
                If Val(Mid(Ctrl.Name, 8)) > 24 Then Ctrl.Visible = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' First not resettable and first resettable counter, and the two totals.
    ''' </summary>
    Protected Voce As Integer = EPMA_BATTUTEPROVA_NA_S1
    Protected VoceA As Integer = EPMA_BATTUTEPROVA_A_S1
    Protected Totale As Integer = EPMA_BATTUTEPROVA_NA
    Protected TotaleA As Integer = EPMA_BATTUTEPROVA_A

    ''' <summary>
    ''' Gives a form of this layout its entries, its name and title, and the caption of its totals.
    ''' </summary>
    Protected Sub Voci(ByVal Primo As Integer, ByVal PrimoA As Integer, ByVal Tot As Integer, ByVal TotA As Integer, ByVal Nome As String, ByVal Titolo As String, ByVal Dicitura As String)
        Voce = Primo : VoceA = PrimoA : Totale = Tot : TotaleA = TotA
        Name = Nome : Text = Titolo : Label7.Text = Dicitura : Label8.Text = Dicitura
    End Sub

    Private Sub frmProvaCaldo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        InitMessaggi()
        Seriale.Ondat(RAMA_PUNTO)
    End Sub

    ''' <summary>
    ''' Label1_n and Label5_n get the number n after the text AggiornaLabel leaves on them.
    ''' </summary>
    Public Sub InitMessaggi()
        Dim Ctrl As Control
        Call LingueAndCOM.AggiornaLabel(Me)
        For Each Ctrl In GroupBox2.Controls
            If Ctrl.Name(5) = "1" Then Ctrl.Text = Ctrl.Text & " " & Ctrl.Name.Substring(7)
        Next
        For Each Ctrl In GroupBox3.Controls
            If Ctrl.Name(5) = "5" Then Ctrl.Text = Ctrl.Text & " " & Ctrl.Name.Substring(7)
        Next
    End Sub

    Private Sub frmProvaCaldo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(RAMA_PUNTO)
        Seriale.Offdat(Totale)
        Seriale.Offdat(TotaleA)
        For i = 0 To 23
            Seriale.Offdat(Voce + i)
            Seriale.Offdat(VoceA + i)
        Next
    End Sub

    ''' <summary>
    ''' The entry is read from Slabel0 and the value from Slabel1; entry n of a block fills the
    ''' value label numbered n + 1 (Label2_ on the first tab, Label6_ on the second).
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim Codice As Long = Val(Slabel0.Text)
        Dim dato As Long = Val(Slabel1.Text)
        Select Case Codice
            Case RAMA_PUNTO
                ' Any value above 3 falls back to 0 decimals; the counters are requested once
                ' RPUNTO is set, so they are scaled with the machine's own decimals.
                If dato > 3 Then dato = 0
                RPUNTO = dato
                Seriale.Ondat(Totale)
                Seriale.Ondat(TotaleA)
                For i = 0 To 23
                    Seriale.Ondat(Voce + i)
                    Seriale.Ondat(VoceA + i)
                Next
            Case Totale
                Label3.Text = dato
            Case TotaleA
                Label4.Text = dato
            Case Voce To Voce + 23
                GroupBox2.Controls("Label2_" & CStr(Codice - Voce + 1)).Text = EditPunto(dato)
            Case VoceA To VoceA + 23
                GroupBox3.Controls("Label6_" & CStr(Codice - VoceA + 1)).Text = EditPunto(dato)
        End Select
    End Sub

    ''' <summary>
    ''' For example, 1250 with RPUNTO = 2 gives 12.5.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        EditPunto = CGdat / (10 ^ RPUNTO)
    End Function

End Class

''' <summary>
''' Battute gratis caldo: frmProvaCaldo on the EPMA_BATTUTEGRATIS_ entries.
''' </summary>
Public Class frmGratisCaldo
    Inherits frmProvaCaldo
    Public Sub New()
        Voci(EPMA_BATTUTEGRATIS_NA_S1, EPMA_BATTUTEGRATIS_A_S1, EPMA_BATTUTEGRATIS_NA, EPMA_BATTUTEGRATIS_A, "frmGratisCaldo", "Gratis Caldo", "Battute Gratis")
    End Sub
End Class

''' <summary>
''' Battute bricco: frmProvaCaldo on the EPMA_BATTUTEBRICCO_ entries.
''' </summary>
Public Class frmBricco
    Inherits frmProvaCaldo
    Public Sub New()
        Voci(EPMA_BATTUTEBRICCO_NA_S1, EPMA_BATTUTEBRICCO_A_S1, EPMA_BATTUTEBRICCO_NA, EPMA_BATTUTEBRICCO_A, "frmBricco", "Bricco", "Battute Bricco")
    End Sub
End Class
