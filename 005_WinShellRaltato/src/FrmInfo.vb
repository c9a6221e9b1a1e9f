''' <summary>
''' The About window (Info > About me): title, version, company and copyright of the running
''' program, read from My.Application.Info. The other parts that open FrmInfo link this file.
''' </summary>
Public Class FrmInfo
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelInfo As Label
    Friend WithEvents ButtonOK As Button

    Public Sub New()
        LabelInfo = New Label With {.Location = New Point(12, 12), .Size = New Size(300, 90)}
        ButtonOK = New Button With {.Text = "OK", .Location = New Point(237, 110), .DialogResult = DialogResult.OK}
        Me.Controls.AddRange(New Control() {LabelInfo, ButtonOK})
        Me.AcceptButton = ButtonOK
        Me.ClientSize = New Size(324, 145)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub FrmInfo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        With My.Application.Info
            Me.Text = "Info " & .Title
            LabelInfo.Text = .ProductName & vbNewLine & "Version " & .Version.ToString & vbNewLine & .CompanyName & vbNewLine & .Copyright
        End With
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
End Class
