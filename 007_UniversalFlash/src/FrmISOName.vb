''' <summary>
''' Chiede il nome dei file ISO per i micro AP (MakeISO): OK mette il testo in nomeISO, Cancel lo
''' lascia vuoto e MakeISO non scrive nulla.
''' </summary>
Public Class FrmISOName
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ButtonOK As Button
    Friend WithEvents ButtonCancel As Button

    Public Sub New()
        TextBox1 = New TextBox With {.Location = New Point(12, 12), .Size = New Size(260, 20)}
        ButtonOK = New Button With {.Text = "OK", .Location = New Point(116, 45), .DialogResult = DialogResult.OK}
        ButtonCancel = New Button With {.Text = "Cancel", .Location = New Point(197, 45), .DialogResult = DialogResult.Cancel}
        Me.Controls.AddRange(New Control() {TextBox1, ButtonOK, ButtonCancel})
        Me.AcceptButton = ButtonOK
        Me.CancelButton = ButtonCancel
        Me.ClientSize = New Size(284, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "ISO file name"
    End Sub

    Private Sub FrmISOName_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult = DialogResult.OK Then nomeISO = Trim(TextBox1.Text) Else nomeISO = ""
    End Sub
End Class
