Partial Class FrmSeriale

    ' Mono's SerialPort does not raise DataReceived (the poll loop's replies come through it): the
    ' stand-in in stubs/SerialPortEvents.vb raises it, from the time the form's window exists.
    ' The form hides itself at 0 x 0 (Load): Mono's X11 driver then paints its Fixed3D frame with a
    ' negative rectangle and GDI+ throws from the message loop, so the hidden form has no frame.
    Private Watched As Boolean

    Private Sub FrmSeriale_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        If Watched Then Exit Sub
        Watched = True
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        SerialPortEvents.Watch(SerialPort1)
    End Sub

End Class
