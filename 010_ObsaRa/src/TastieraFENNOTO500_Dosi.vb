''' <summary>
''' Provides InitMessaggi, which passes this instance itself to AggiornaLabel.
''' </summary>
Public Class TastieraFENNOTO500_Dosi
    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

End Class
