Partial Public Class FrmItemNumberSpirali

    ' Shared ValueChanged handler that makeList attaches to the seventy bars: the bar's index
    ' picks its box and the sector's item-number entry (EPMA_IN_2 + index).
    Private Sub ItemNumber_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Indice As Integer = listaHS.IndexOf(sender)
        listaVal(Indice).Text = sender.Value
        If NoWrite Then Exit Sub
        WriteControl(EPMA_IN_2 + Indice, 0, sender.Value)
    End Sub

End Class
