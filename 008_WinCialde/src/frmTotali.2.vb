' On load, captions every label whose name contains "Label1" or "Label5" in two group boxes as
' "Selezione" plus its name's tail, then starts Timer1, runs InitMessaggi and keeps the form
' topmost.
Partial Public Class frmTotali
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label

    Private Sub frmTotali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each ctrl In GroupBox2.Controls
            If ctrl.Name.Contains("Label1") Then
                ' Keeps the name from index 7 onward, so a control named "Label105" is captioned
                ' "Selezione 5".
                ctrl.Text = "Selezione " + ctrl.Name.Substring(7)
            End If
        Next
        For Each ctrl In GroupBox3.Controls
            If ctrl.Name.Contains("Label5") Then
                ctrl.Text = "Selezione " + ctrl.Name.Substring(7)
            End If
        Next
        Timer1.Enabled = True
        InitMessaggi()
        ' Keeps this form above other non-topmost windows while it is open.
        Me.TopMost = True
    End Sub

End Class
