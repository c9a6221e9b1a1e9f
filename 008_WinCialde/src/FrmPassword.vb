''' <summary>
''' FrmPassword: the plain form of the password dei livelli 1-4 (parameters 10541-10544 of W0331AB00.inx).
''' </summary>
Public Class FrmPassword
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmPassword"
        CreaRighe(New Integer() {10541, 10542, 10543, 10544})
    End Sub
End Class
