''' <summary>
''' Shown by the WinFENNOTO probe when no known board answers on any port.
''' </summary>
Public Class FrmOffline
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelOffline As Label
    Friend WithEvents ButtonOK As Button

    Public Sub New()
        LabelOffline = New Label With {.Text = "No board found on the serial ports." & vbNewLine & "Check the cable and the board, then try again.", .Location = New Point(12, 12), .Size = New Size(300, 50)}
        ' Because DialogResult is set, a click closes the dialog when it is shown modally and
        ' returns OK.
        ButtonOK = New Button With {.Text = "OK", .Location = New Point(237, 70), .DialogResult = DialogResult.OK}
        Me.Controls.AddRange(New Control() {LabelOffline, ButtonOK})
        ' Pressing Enter triggers OK, so the notice can be dismissed from the keyboard.
        Me.AcceptButton = ButtonOK
        Me.ClientSize = New Size(324, 105)
        ' The fixed dialog border keeps the 324 x 105 layout from being resized.
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Offline"
    End Sub
End Class
