' A form for 70 numeric settings stored at addresses 4231 to 4300. On load, it builds the control
' lists and starts Timer1. The tick disables GroupBox1 and calls Ondat for each address. Replies
' arrive as an address in Slabel0 and a value in Slabel1, and each reply updates its control.
' NoWrite is set while a reply is applied so that ItemNumber_ValueChanged does not echo it back.
' On close, Offdat runs for the same 70 addresses.
Partial Public Class FrmPrezziSpirali
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label

    Private Sub frmPrezziSpirali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.MdiParent = MDIForm
        modifyHscroll(Me)
        makeList()
        Timer1.Enabled = True
        InitMessaggi()
    End Sub

    Sub InitMessaggi()
        AggiornaLabel(Me)
        Dim indice As Integer
        For indice = 0 To 69
            Dim obj As Object = listaLabel.Item(indice)
            ' Each label gets a suffix of its index plus 10, so label 0 ends in " 10".
            obj.text = obj.text + (" " + CStr(indice + 10))
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed


        For j As Byte = 0 To 69
            Offdat(4231 + j)
        Next

    End Sub


    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim nn As Long
        Dim com As Long
        Dim indice As Byte

        If sender.Enabled = False Then Exit Sub

        NoWrite = True

        nn = Val(Slabel0.Text)
        com = Val(Slabel1.Text)

        Select Case nn

            Case 4231 To 4231 + 69
                ' For example, address 4235 maps to list index 4; the value is shown plus 1, and
                ' ItemNumber_ValueChanged subtracts 1 when writing it back.
                indice = nn - 4231
                EditControl(listaVal.Item(indice), listaHS.Item(indice), com + 1, False, False)
                contatore += 1

        End Select

        ' GroupBox1 is enabled again only once the counter reaches 70 replies.
        If contatore = 70 Then GroupBox1.Enabled = True

        NoWrite = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        GroupBox1.Enabled = False
        For j As Integer = 0 To 69
            Ondat(4231 + j)
        Next
    End Sub

    Private Sub ItemNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If NoWrite = True Then Exit Sub
        Dim indice As Integer
        indice = listaHS.IndexOf(sender)
        Costanti.NAdd = 4231 + indice
        Costanti.NAddR = 4301 + indice
        ' The control's value minus 1 is written to address 4231+indice, with NAddR set to
        ' 4301+indice.
        WriteControl(Costanti.NAdd, Costanti.NAddR, listaHS.Item(indice).value - 1)

    End Sub

End Class
