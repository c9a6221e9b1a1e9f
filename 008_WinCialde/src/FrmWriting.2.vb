Partial Class FrmWriting
    ' WriteControl and SendDato set Slabel0/Slabel1 on every open form, the language menu calls
    ' InitMessaggi on it: FrmWriting shows no value and has only its title to translate.
    Public WithEvents Slabel0 As New System.Windows.Forms.Label
    Public WithEvents Slabel1 As New System.Windows.Forms.Label

    Public Sub InitMessaggi()
        Titolo(Me)
    End Sub
End Class
