''' <summary>
''' Gratis (free vends) of the 70 Vega sectors, read only: EPMA_BATTUTEGRATIS_NA_S2 + i (not
''' resettable, first tab) and EPMA_BATTUTEGRATIS_A_S2 + i (resettable, second tab). Laid out as
''' ObsaRa's FrmGratisFreddoA: makeList (ListeFreddo) puts the boxes in entry order, sector i at
''' ListPar1(i) and ListPar2(i).
''' </summary>
Partial Public Class FrmGratisSpirali
    Private ListPar1 As ArrayList, ListPar2 As ArrayList

    Private Sub FrmGratisSpirali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        Call makeList(Me, ListPar1, ListPar2)
        Call InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
        ' Each label gets its selection number, TabIndex minus 1083 (first tab) or 1103 (second): 10 to 79.
        For Each ff In GroupBox1.Controls
            If TypeOf ff Is Label Then ff.text = ff.text & " " & (ff.tabindex - 1083)
        Next
        For Each ff In GroupBox2.Controls
            If TypeOf ff Is Label Then ff.text = ff.text & " " & (ff.tabindex - 1103)
        Next
    End Sub

    ' One-shot: the 140 entries are requested once, the poll loop keeps them coming.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        For j = 0 To 69
            Seriale.Ondat(EPMA_BATTUTEGRATIS_NA_S2 + j)
            Seriale.Ondat(EPMA_BATTUTEGRATIS_A_S2 + j)
        Next
    End Sub

    Private Sub FrmGratisSpirali_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For j = 0 To 69
            Seriale.Offdat(EPMA_BATTUTEGRATIS_NA_S2 + j)
            Seriale.Offdat(EPMA_BATTUTEGRATIS_A_S2 + j)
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
            Case EPMA_BATTUTEGRATIS_NA_S2 To EPMA_BATTUTEGRATIS_NA_S2 + 69
                ListPar1(nn - EPMA_BATTUTEGRATIS_NA_S2).Text = dato
            Case EPMA_BATTUTEGRATIS_A_S2 To EPMA_BATTUTEGRATIS_A_S2 + 69
                ListPar2(nn - EPMA_BATTUTEGRATIS_A_S2).Text = dato
        End Select
    End Sub
End Class
