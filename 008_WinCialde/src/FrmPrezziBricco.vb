''' <summary>
''' FrmPrezziBricco: the plain form of the prezzi bricco 1-8 (parameters 10601-10608 of W0331AB00.inx).
''' </summary>
Public Class FrmPrezziBricco
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmPrezziBricco"
        CreaRighe(New Integer() {10601, 10602, 10603, 10604, 10605, 10606, 10607, 10608})
    End Sub
End Class
