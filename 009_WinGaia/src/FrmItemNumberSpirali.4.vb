Partial Public Class FrmItemNumberSpirali

    ' Item numbers of the 70 Vega sectors: entries EPMA_IN_2 (4161) to 4230, one per slider,
    ' in the order of makeList's lists (listaHS(i) and listaVal(i) go with entry 4161 + i).

    Private Sub FrmItemNumberSpirali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        modifyHscroll(Me)
        makeList()
        Timer1.Enabled = True
        Call InitMessaggi()
        Me.TopMost = True
        Me.MdiParent = MDIForm
    End Sub

    Public Sub InitMessaggi()
        'Aggiorna la lingua del Form
        Call AggiornaLabel(Me)
        ' Each bar's caption gets its sector number, 10 to 79, as in FrmPrezziSpirali.
        For i = 0 To listaLabel.Count - 1
            listaLabel(i).Text += " " & i + 10
        Next
    End Sub

    Private Sub FrmItemNumberSpirali_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For Indx = 0 To listaHS.Count - 1
            Offdat(EPMA_IN_2 + Indx)
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One request per sector, once; FormClosed releases the same entries.
        Timer1.Enabled = False
        For Indx = 0 To listaHS.Count - 1
            Ondat(EPMA_IN_2 + Indx)
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim Nadd As Long = Val(Slabel0.Text)
        Dim Value As Long = Val(Slabel1.Text)
        Dim Indice As Long = Nadd - EPMA_IN_2
        If Indice < 0 Or Indice >= listaHS.Count Then Exit Sub
        ' The slider is not written back while the board's value is shown.
        NoWrite = True
        Dim hs As HScrollBar = listaHS(Indice)
        If Value <= hs.Maximum Then hs.Value = Value
        listaVal(Indice).Text = Value
        NoWrite = False
    End Sub

    ' Shared ValueChanged handler that makeList attaches to the seventy bars: the bar's index
    ' picks its box and the sector's item-number entry (EPMA_IN_2 + index).
    Private Sub ItemNumber_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Indice As Integer = listaHS.IndexOf(sender)
        listaVal(Indice).Text = sender.Value
        If NoWrite Then Exit Sub
        WriteControl(EPMA_IN_2 + Indice, 0, sender.Value)
    End Sub

End Class
