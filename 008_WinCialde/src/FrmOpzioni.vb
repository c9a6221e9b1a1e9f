''' <summary>
''' FrmOpzioni: the plain form of the opzioni 1-8 (parameters 10571-10578 of W0331AB00.inx).
''' </summary>
Public Class FrmOpzioni
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmOpzioni"
        CreaRighe(New Integer() {10571, 10572, 10573, 10574, 10575, 10576, 10577, 10578})
    End Sub
End Class
