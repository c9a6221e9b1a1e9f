''' <summary>
''' FrmScontiKey: the plain form of the sconti con chiave 1-10 (parameters 10561-10570 of W0331AB00.inx).
''' </summary>
Public Class FrmScontiKey
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmScontiKey"
        CreaRighe(New Integer() {10561, 10562, 10563, 10564, 10565, 10566, 10567, 10568, 10569, 10570})
    End Sub
End Class
