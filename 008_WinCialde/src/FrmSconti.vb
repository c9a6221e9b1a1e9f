''' <summary>
''' FrmSconti: the plain form of the sconti 1-10 (parameters 10551-10560 of W0331AB00.inx).
''' </summary>
Public Class FrmSconti
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmSconti"
        CreaRighe(New Integer() {10551, 10552, 10553, 10554, 10555, 10556, 10557, 10558, 10559, 10560})
    End Sub
End Class
