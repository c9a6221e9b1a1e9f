''' <summary>
''' FrmConfFreddo: the plain form of the configuration of slave 2 (parameters 10521-10528 of
''' W0331AB00.inx) or slave 3 (10529-10536), as FlagEvent chooses when the menu opens it.
''' </summary>
Public Class FrmConfFreddo
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmConfFreddo"
        If FlagEvent = 3 Then
            CreaRighe(New Integer() {10529, 10530, 10531, 10532, 10533, 10534, 10535, 10536})
        Else
            CreaRighe(New Integer() {10521, 10522, 10523, 10524, 10525, 10526, 10527, 10528})
        End If
    End Sub
End Class
