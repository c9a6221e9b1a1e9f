''' <summary>
''' FrmPrezziSel: the plain form of the prezzi delle selezioni 1-20 (parameters 10581-10600 of W0331AB00.inx).
''' </summary>
Public Class FrmPrezziSel
    Inherits FrmParametri

    Public Sub New()
        Name = "FrmPrezziSel"
        CreaRighe(New Integer() {10581, 10582, 10583, 10584, 10585, 10586, 10587, 10588, 10589, 10590, 10591, 10592, 10593, 10594, 10595, 10596, 10597, 10598, 10599, 10600})
    End Sub
End Class
