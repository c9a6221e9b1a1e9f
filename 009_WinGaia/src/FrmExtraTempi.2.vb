' Edits a block of 70 values at addresses 4793 to 4862. Shortly after loading, a timer locks the
' form and calls Ondat for each address. Replies come in as an address in Slabel0 and a value in
' Slabel1, and each reply updates the matching control pair. After 70 replies the form is
' unlocked. User edits go back through WriteControl, and closing the form calls Offdat for every
' address.
Partial Public Class FrmExtraTempi
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label

    Private Sub frmExtraTempi_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.MdiParent = MDIForm

        modifyHscroll(Me)
        makeList()
        ' The timer fires once, so the requests start after the form has finished loading.
        Timer1.Enabled = True
        InitMessaggi()
    End Sub
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
        For i = 0 To 69
            ' Label i gets the suffix i+10, so the labels read 10 to 79.
            listaLabel(i).text += " " & i + 10
        Next
    End Sub
    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Dim Counter As Byte

        For Counter = 0 To 69
            Offdat(4793 + Counter)
        Next
    End Sub


    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim Val1 As Long
        Dim CurIndex As Long
        Dim Value As Long

        ' Text set on a disabled label is ignored.
        If sender.Enabled = False Then Exit Sub
        ' NoWrite stops ItemNumber_ValueChanged from writing back while EditControl sets the
        ' control.
        NoWrite = True
        Val1 = Val(Slabel0.Text)
        Value = Val(Slabel1.Text)
        Select Case Val1
            Case 4793 To 4862
                ' For example, address 4800 maps to index 7.
                CurIndex = CByte(Val1 - 4793)
                EditControl(listaVal(CurIndex), listaHS(CurIndex), Value, 1, 0)
        End Select
        contatore += 1
        ' The form unlocks only when the counter reaches exactly 70.
        If contatore = 70 Then
            GroupBox1.Enabled = True
            ControlBox = True
        End If
        NoWrite = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim cont As Integer
        ' Turning the timer off here makes the tick run only once.
        Timer1.Enabled = False
        GroupBox1.Enabled = False
        ControlBox = False
        For cont = 0 To 69
            Ondat(4793 + cont)
        Next
    End Sub

    Private Sub ItemNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Index As Integer

        If NoWrite = True Then Exit Sub
        ' The control's position in listaHS gives its address, so index 3 writes to 4796.
        Index = listaHS.IndexOf(sender)
        NAdd = 4793 + Index
        NAddR = 0

        WriteControl(NAdd, NAddR, listaHS(Index).value)

    End Sub

End Class
