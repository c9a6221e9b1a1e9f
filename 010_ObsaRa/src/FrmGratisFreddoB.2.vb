Partial Public Class FrmGratisFreddoB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like FrmBattuteFreddoA's: the form becomes a child of the main window, pairs its boxes with
    ''' the parameter indexes, numbers the labels and then starts the 3 s refresh.
    ''' </summary>
    Private Sub FrmGratisFreddoB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = My.Forms.MDIForm
        Call makeList(Me, ListPar1, ListPar2)
        Call InitMessaggi()
        Timer1.Enabled = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' AggiornaLabel sets each label's base text first, then a number from its TabIndex is
    ''' appended: a GroupBox1 label with TabIndex 1085 gets " 2", and a GroupBox2 label with
    ''' TabIndex 1105 gets " 2".
    ''' </summary>
    Public Sub InitMessaggi()
        AggiornaLabel(Me)

        For Each ctr2 As Object In Me.GroupBox1.Controls
            If TypeOf ctr2 Is Label Then
                With ctr2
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

    ''' <summary>
    ''' Called with False when a read fails, so stale values cannot be edited.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        For Each ctr As Control In Me.Controls
            ctr.Enabled = flag
        Next
    End Sub

    ''' <summary>
    ''' ListPar1 and ListPar2 must already be filled by makeList. The box at position idx shows
    ''' entry idx of group 22 or group 28, and entries 88 and 89 of both groups go to the four
    ''' separate boxes.
    ''' </summary>
    Private Sub loadValues()
        Dim idx As Integer
        For Each var As TextBox In ListPar1
            idx = ListPar1.IndexOf(var)
            var.Text = ListValOOT(22, idx)
        Next
        For Each var As TextBox In ListPar2
            idx = ListPar2.IndexOf(var)
            var.Text = ListValOOT(28, idx)
        Next
        TextBoxAC1.Text = ListValOOT(28, 88)
        TextBoxAC2.Text = ListValOOT(28, 89)
        TextBoxNAC1.Text = ListValOOT(22, 88)
        TextBoxNAC2.Text = ListValOOT(22, 89)
    End Sub

    ''' <summary>
    ''' A busy tick leaves the timer running and retries later. Otherwise the timer stops during the
    ''' reads so ticks cannot overlap, and the interval becomes 3 s. AndAlso skips group 22 when
    ''' group 28 fails.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If busy Then Exit Sub
        Timer1.Enabled = False : Timer1.Interval = 3000
        If ReadGroup(28, False) AndAlso ReadGroup(22, False) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops further reads once the form begins closing.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub
End Class
