''' <summary>
''' FrmPagamento: the plain form of the abilitazioni dei sistemi di pagamento (parameters 10511-10518 of W0331AB00.inx).
''' </summary>
Public Class FrmPagamento
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmPagamento"
        CreaRighe(New Integer() {10511, 10512, 10513, 10514, 10515, 10516, 10517, 10518})
    End Sub
End Class
