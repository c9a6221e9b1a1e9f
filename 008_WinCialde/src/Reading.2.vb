Partial Class Reading
    ' The language menu calls InitMessaggi on every open form: Reading has only its title to translate.
    Public Sub InitMessaggi()
        Titolo(Me)
    End Sub
End Class
