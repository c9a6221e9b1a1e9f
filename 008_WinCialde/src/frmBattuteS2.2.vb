' Form that labels the controls of two group boxes with a text from Matrice plus a number, then
' calls Ondat once for two ranges of 70 values each, and calls Offdat for the same ranges when it
' closes. Load starts Timer1, whose first tick does the Ondat calls.
Partial Public Class frmBattuteS2
    Inherits System.Windows.Forms.Form

    Private Sub frmBattuteS2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first tick disables the timer, so the Ondat calls run only once, after Load returns.
        Timer1.Enabled = True
        Call InitMessaggi()
        Me.TopMost = True
    End Sub
    Public Sub InitMessaggi()
        Dim MyControl As Control
        Dim col As New Collection
        col.Add(TabControl1.TabPages(0))
        col.Add(TabControl1.TabPages(1))
        Call VisualizzaMessaggi(col, Titolo(Me))
        Dim n As Byte = NumForm(Me)
        For Each MyControl In Me.GroupBox2.Controls
            If MyControl.Name(5) = "1" Then
                ' Digits from index 7 of the name give the number: multiples of ten stay as they
                ' are and others get 10 added, so suffix "3" shows 13 and "20" shows 20.
                If Val(MyControl.Name.Substring(7)) Mod 10 = 0 Then
                    MyControl.Text = Matrice(n, 4) & " " & CStr(Val(MyControl.Name.Substring(7)))
                Else
                    MyControl.Text = Matrice(n, 4) & " " & CStr(Val(MyControl.Name.Substring(7)) + 10)
                End If

            End If
        Next

        For Each MyControl In Me.GroupBox3.Controls
            If MyControl.Name(5) = "5" Then
                If Val(MyControl.Name.Substring(7)) Mod 10 = 0 Then
                    MyControl.Text = Matrice(n, 4) & " " & CStr(Val(MyControl.Name.Substring(7)))
                Else
                    MyControl.Text = Matrice(n, 4) & " " & CStr(Val(MyControl.Name.Substring(7)) + 10)
                End If

            End If
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim i, j As Integer
        ' Covers 9851 to 9920, and the second loop covers 10051 to 10120.
        For i = 0 To 69
            j = 9851 + i
            Call Ondat(j)
        Next
        For i = 0 To 69
            j = 10051 + i
            Call Ondat(j)
        Next

    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        Dim j As Integer
        ' Uses the same two ranges as Timer1_Tick, so each value passed to Ondat is also passed to
        ' Offdat.
        For i = 0 To 69
            j = 9851 + i
            Call Offdat(j)
        Next
        For i = 0 To 69
            j = 10051 + i
            Call Offdat(j)
        Next

    End Sub

End Class
