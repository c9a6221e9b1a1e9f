''' <summary>
''' FrmDecontatori: the plain form of the decontatori 1-8 (parameters 10611-10618 of W0331AB00.inx).
''' </summary>
Public Class FrmDecontatori
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmDecontatori"
        CreaRighe(New Integer() {10611, 10612, 10613, 10614, 10615, 10616, 10617, 10618})
    End Sub
End Class
