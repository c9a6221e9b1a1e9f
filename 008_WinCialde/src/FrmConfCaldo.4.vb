' On closing, the form passes a fixed set of numbers to Seriale.Offdat, one call per number, in a
' fixed order.
#Region "Custom files"

Partial Class FrmConfCaldo
	Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

	Private Sub FrmConfCaldo_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Seriale.Offdat(6260)
		Seriale.Offdat(6261)
		Seriale.Offdat(6262)
		Seriale.Offdat(6263)
		Seriale.Offdat(6264)
		Seriale.Offdat(6265)
		Seriale.Offdat(6266)
		Seriale.Offdat(6267)
		Seriale.Offdat(6268)
		Dim i As Integer
		' With i from 0 to 7, the loop covers 6269–6276, 6279–6286, 6289–6296, 6299–6306 and
		' 6592–6599.
		For i = 0 To 7
			Seriale.Offdat(6269 + i)
			Seriale.Offdat(6279 + i)
			Seriale.Offdat(6289 + i)
			Seriale.Offdat(6299 + i)
			Seriale.Offdat(6592 + i)
		Next
		Seriale.Offdat(6309)
		Seriale.Offdat(6310)
	End Sub

#End Region

End Class
#End Region
