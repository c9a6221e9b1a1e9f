''' <summary>
''' Hands this instance to AggiornaLabel whenever InitMessaggi is called.
''' </summary>
Public Class TastieraFENNOTO500_AssPPS
    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub
End Class
