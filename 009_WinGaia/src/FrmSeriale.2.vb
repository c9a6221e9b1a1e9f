Partial Class FrmSeriale

    ' Mono's SerialPort does not raise DataReceived (the poll loop's replies come through it): the
    ' stand-in in stubs/SerialPortEvents.vb raises it, from the time the form's window exists.
    Private Watched As Boolean

    Private Sub FrmSeriale_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        If Watched Then Exit Sub
        Watched = True
        SerialPortEvents.Watch(SerialPort1)
    End Sub

End Class
