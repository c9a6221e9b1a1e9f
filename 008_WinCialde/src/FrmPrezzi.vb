''' <summary>
''' FrmPrezzi: the plain form of the prezzi 1-10 (parameters 10501-10510 of W0331AB00.inx).
''' </summary>
Public Class FrmPrezzi
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmPrezzi"
        CreaRighe(New Integer() {10501, 10502, 10503, 10504, 10505, 10506, 10507, 10508, 10509, 10510})
    End Sub
End Class
