' Polls on a timer and shows values fetched with ListValOOT under the keys 19 and 25. Each tick,
' unless busy is set, ReadGroup runs for 25 and 19. Only when both succeed does loadValues fill
' the text boxes and the controls get enabled; otherwise they are disabled. InitMessaggi appends a
' number to each label, and closing the form stops the polling.
Partial Public Class FrmGratisFreddoA
    Inherits System.Windows.Forms.Form

    Private ListPar1 As ArrayList, ListPar2 As ArrayList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBoxNAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNAC1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC1 As System.Windows.Forms.TextBox

    Public Sub InitMessaggi()
        AggiornaLabel(Me)

        For Each ctr2 As Object In Me.GroupBox1.Controls
            If TypeOf ctr2 Is Label Then
                With ctr2
                    ' Appends a space and the tab index minus 1083, so a label with tab index 1085
                    ' ends in " 2".
                    .text = .text & (" " & CStr(ctr2.tabindex - (1082 + 1)))
                End With
            End If
        Next

        For Each ctr2 As Object In Me.GroupBox2.Controls
            If TypeOf ctr2 Is Label Then
                With ctr2
                    .text = .text & (" " & CStr(ctr2.tabindex - (1102 + 1)))
                End With
            End If
        Next
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        For Each ctr As Control In Me.Controls
            ' Only top-level controls are set; controls inside the group boxes follow their
            ' container's Enabled state.
            ctr.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        Dim idx As Integer
        For Each var As TextBox In ListPar1
            ' The text box's position in the list selects the value, so the first box gets index
            ' 0.
            idx = ListPar1.IndexOf(var)
            var.Text = ListValOOT(19, idx)
        Next
        For Each var As TextBox In ListPar2
            idx = ListPar2.IndexOf(var)
            var.Text = ListValOOT(25, idx)
        Next
        TextBoxAC1.Text = ListValOOT(25, 88)
        TextBoxAC2.Text = ListValOOT(25, 89)
        TextBoxNAC1.Text = ListValOOT(19, 88)
        TextBoxNAC2.Text = ListValOOT(19, 89)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If busy Then Exit Sub
        ' Stopping the timer keeps further ticks from being raised during the reads; later ticks
        ' come every 3000 ms.
        Timer1.Enabled = False : Timer1.Interval = 3000
        If ReadGroup(25, False) AndAlso ReadGroup(19, False) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        Timer1.Enabled = True
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub
End Class
