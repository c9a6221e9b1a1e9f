''' <summary>
''' frmMenuRidotto: the plain form of the selezioni del menu ridotto 1-20 (parameters 10621-10640 of W0331AB00.inx).
''' </summary>
Public Class frmMenuRidotto
    Inherits FrmParametri

    Public Sub New()
        Name = "frmMenuRidotto"
        CreaRighe(New Integer() {10621, 10622, 10623, 10624, 10625, 10626, 10627, 10628, 10629, 10630, 10631, 10632, 10633, 10634, 10635, 10636, 10637, 10638, 10639, 10640})
    End Sub
End Class
