' What FrmBattuteFreddoA.2.vb, left out here, declares for the form's own Load (makeList).
Partial Public Class FrmBattuteFreddoA
    Protected ListPar1 As New ArrayList
    Protected ListPar2 As New ArrayList
End Class

''' <summary>
''' Battute of the 70 Vega sectors, read only: EPMA_BATTUTE_NA_S2 + i (not resettable, first tab)
''' and EPMA_BATTUTE_A_S2 + i (resettable, second tab). It is ObsaRa's FrmBattuteFreddoA, whose
''' own Load makes it an MDI child, puts the boxes in sector order (ListPar1, ListPar2), numbers
''' the labels and starts Timer1; its "Colonna" totals have no WinGaia entry and are hidden.
''' FrmGratisSpirali and FrmProvaSpirali are this form with their own entries (see Voci).
''' </summary>
Public Class FrmBattureSpirali
    Inherits FrmBattuteFreddoA

    Public WithEvents Slabel0 As New Label With {.Visible = False}
    Public WithEvents Slabel1 As New Label With {.Visible = False}
    ''' <summary>
    ''' First entry of the not resettable part and of the resettable part.
    ''' </summary>
    Protected Voce1 As Integer = EPMA_BATTUTE_NA_S2
    Protected Voce2 As Integer = EPMA_BATTUTE_A_S2

    Public Sub New()
        Voci(Voce1, Voce2, "FrmBattureSpirali", "Battute Vega")
        Controls.Add(Slabel0)
        Controls.Add(Slabel1)
        For Each c As Control In {TextBoxNAC1, TextBoxNAC2, TextBoxAC1, TextBoxAC2, Label141, Label142, Label143, Label144}
            c.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Gives a form of this layout its entries, its name and title.
    ''' </summary>
    Protected Sub Voci(ByVal Primo1 As Integer, ByVal Primo2 As Integer, ByVal Nome As String, ByVal Titolo As String)
        Voce1 = Primo1 : Voce2 = Primo2 : Name = Nome : Text = Titolo
    End Sub

    ' One-shot: the 140 entries are requested once, the poll loop keeps them coming.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        For j = 0 To 69
            Seriale.Ondat(Voce1 + j)
            Seriale.Ondat(Voce2 + j)
        Next
    End Sub

    Private Sub FrmBattureSpirali_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For j = 0 To 69
            Seriale.Offdat(Voce1 + j)
            Seriale.Offdat(Voce2 + j)
        Next
    End Sub

    ''' <summary>
    ''' The entry comes in Slabel0 and its value in Slabel1; a disabled sender is ignored.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim nn As Long = Val(Slabel0.Text)
        Dim dato As Long = Val(Slabel1.Text)
        Select Case nn
            Case Voce1 To Voce1 + 69
                ListPar1(nn - Voce1).Text = dato
            Case Voce2 To Voce2 + 69
                ListPar2(nn - Voce2).Text = dato
        End Select
    End Sub
End Class

''' <summary>
''' Gratis (free vends) of the 70 Vega sectors: FrmBattureSpirali on EPMA_BATTUTEGRATIS_NA_S2 and
''' EPMA_BATTUTEGRATIS_A_S2, as ObsaRa's FrmGratisFreddoA.
''' </summary>
Public Class FrmGratisSpirali
    Inherits FrmBattureSpirali
    Public Sub New()
        Voci(EPMA_BATTUTEGRATIS_NA_S2, EPMA_BATTUTEGRATIS_A_S2, "FrmGratisSpirali", "Gratis Vega")
    End Sub
End Class

''' <summary>
''' Prova (test vends) of the 70 Vega sectors: FrmBattureSpirali on EPMA_BATTUTEPROVA_NA_S2 and
''' EPMA_BATTUTEPROVA_A_S2, as ObsaRa's FrmProvaFreddoA.
''' </summary>
Public Class FrmProvaSpirali
    Inherits FrmBattureSpirali
    Public Sub New()
        Voci(EPMA_BATTUTEPROVA_NA_S2, EPMA_BATTUTEPROVA_A_S2, "FrmProvaSpirali", "Prova Vega")
    End Sub
End Class
