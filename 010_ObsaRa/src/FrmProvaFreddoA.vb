' Shows two groups of parameter values, taken from rows 20 and 26 of `Costanti.ListValOOT`, in
' text boxes, and keeps them refreshed. On each timer tick it waits while `ReadWrite.busy` is set,
' then reads both groups. If both reads succeed, it loads the values and enables the controls;
' otherwise it disables them. Closing the form stops the timer.
Partial Public Class FrmProvaFreddoA
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBoxNAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNAC1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC1 As System.Windows.Forms.TextBox

    Dim ListPar1 As ArrayList
    Dim ListPar2 As ArrayList

    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
        For Each cntr In GroupBox1.Controls
            If TypeOf (cntr) Is Label Then
                With cntr
                    ' The label's tab index minus 1083 is appended, so a label with TabIndex 1085
                    ' gets " 2".
                    .text = .text & " " & (cntr.tabindex - 1083)
                End With
            End If
        Next
        For Each cntr In GroupBox2.Controls
            If TypeOf (cntr) Is Label Then
                With cntr
                    .text = .text & " " & (cntr.tabindex - 1103)
                End With
            End If
        Next

    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        For Each ctlr As Control In Controls
            ctlr.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        For Each txtb As TextBox In ListPar1
            ' `IndexOf` gives the box's first position in the list, and that position selects the
            ' column read from row 20.
            Dim i As Integer = ListPar1.IndexOf(txtb)
            txtb.Text = Costanti.ListValOOT(20, i)
        Next
        For Each txtb As TextBox In ListPar2
            Dim i As Integer = ListPar2.IndexOf(txtb)
            txtb.Text = Costanti.ListValOOT(26, i)
        Next
        ' Columns 88 and 89 are filled separately from the list loops.
        TextBoxAC1.Text = Costanti.ListValOOT(26, 88)
        TextBoxAC2.Text = Costanti.ListValOOT(26, 89)
        TextBoxNAC1.Text = Costanti.ListValOOT(20, 88)
        TextBoxNAC2.Text = Costanti.ListValOOT(20, 89)

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy, the timer stays enabled and retries on the next tick.
        If ReadWrite.busy Then Exit Sub
        ' Stopping the timer during the reads prevents overlapping ticks; it is restarted at every
        ' completed tick.
        Timer1.Enabled = False
        Timer1.Interval = 3000
        ' `AndAlso` skips reading group 20 when group 26 fails.
        If Routine.ReadGroup(26, False) AndAlso Routine.ReadGroup(20, False) Then
            ' tutto OK
            LoadValues()
            EnabComp(True)
        Else
            ' Disabling keeps the previously loaded text visible.
            EnabComp(False)
        End If
        Timer1.Enabled = True
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles _
Me.FormClosing
        Timer1.Enabled = False
    End Sub

End Class
