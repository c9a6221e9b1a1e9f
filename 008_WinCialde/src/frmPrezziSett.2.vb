' Form whose behaviour is chosen by the shared FlagEvent value (2 or 3). Shortly after loading, it
' passes a block of seventy consecutive indices to Ondat, and on closing it passes the same
' indices to Offdat. Load disables GroupBox1 and the control box, starts a one-shot Timer1 and
' retitles the window; the tick handler then does the Ondat pass. The close handler does the
' matching Offdat pass and re-enables MDIForm menu items. With any FlagEvent other than 2 or 3,
' neither pass runs.
Partial Public Class FrmPrezziSett
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "
    Public WithEvents HScrollBar6_9 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar5_9 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar4_9 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar3_9 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar2_9 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_9 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar7_8 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar6_8 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar5_8 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar4_8 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar3_8 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar2_8 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_8 As System.Windows.Forms.HScrollBar
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents Label11 As System.Windows.Forms.Label
#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim I As Integer
        ' Disabling the timer first makes the handler run once per enabling, so the Ondat pass is
        ' not repeated on later intervals.
        Timer1.Enabled = False
        If FlagEvent = 2 Then
            ' Seven loops of ten cover 7193 to 7262 without gaps; for example, the last loop ends
            ' at 7253 + 9 = 7262.
            For I = 0 To 9
                Ondat(7193 + I)
            Next
            For I = 0 To 9
                Ondat(7203 + I)
            Next
            For I = 0 To 9
                Ondat(7213 + I)
            Next
            For I = 0 To 9
                Ondat(7223 + I)
            Next
            For I = 0 To 9
                Ondat(7233 + I)
            Next
            For I = 0 To 9
                Ondat(7243 + I)
            Next
            For I = 0 To 9
                Ondat(7253 + I)
            Next
        ElseIf FlagEvent = 3 Then
            ' Same seven-by-ten layout shifted up by 200, covering 7393 to 7462.
            For I = 0 To 9
                Ondat(7393 + I)
            Next
            For I = 0 To 9
                Ondat(7403 + I)
            Next
            For I = 0 To 9
                Ondat(7413 + I)
            Next
            For I = 0 To 9
                Ondat(7423 + I)
            Next
            For I = 0 To 9
                Ondat(7433 + I)
            Next
            For I = 0 To 9
                Ondat(7443 + I)
            Next
            For I = 0 To 9
                Ondat(7453 + I)
            Next

        End If

    End Sub

    ''' <summary>
    ''' Uses exactly the tick handler's index ranges, so each index sent to Ondat for a FlagEvent
    ''' value gets a matching Offdat call; changing one range requires changing the other.
    ''' </summary>
    Private Sub FrmPrezziSett_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim I As Integer
        If FlagEvent = 2 Then
            For I = 0 To 9
                Offdat(7193 + I)
            Next
            For I = 0 To 9
                Offdat(7203 + I)
            Next
            For I = 0 To 9
                Offdat(7213 + I)
            Next
            For I = 0 To 9
                Offdat(7223 + I)
            Next
            For I = 0 To 9
                Offdat(7233 + I)
            Next
            For I = 0 To 9
                Offdat(7243 + I)
            Next
            For I = 0 To 9
                Offdat(7253 + I)
            Next
            ' sssmnuSlave3 is re-enabled only in the FlagEvent 2 case, while sssmnuSlave2 below is
            ' re-enabled whatever FlagEvent holds.
            My.Forms.MDIForm.sssmnuSlave3.Enabled = True
        ElseIf FlagEvent = 3 Then
            For I = 0 To 9
                Offdat(7393 + I)
            Next
            For I = 0 To 9
                Offdat(7403 + I)
            Next
            For I = 0 To 9
                Offdat(7413 + I)
            Next
            For I = 0 To 9
                Offdat(7423 + I)
            Next
            For I = 0 To 9
                Offdat(7433 + I)
            Next
            For I = 0 To 9
                Offdat(7443 + I)
            Next
            For I = 0 To 9
                Offdat(7453 + I)
            Next
        End If
        My.Forms.MDIForm.sssmnuSlave2.Enabled = True
    End Sub

    Private Sub FrmPrezziSett_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Enabled = False
        ' With the control box removed, the title bar offers no close button while the form is
        ' shown.
        ControlBox = False
        ' Starting the timer here defers the Ondat pass until Load has finished and the first
        ' interval has elapsed.
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub

    ''' <summary>
    ''' Appends " 2" or " 3" to the caption after Titolo(Me) has run, so the suffix follows whatever
    ''' caption Titolo leaves; other FlagEvent values add nothing.
    ''' </summary>
    Public Sub InitMessaggi()
        Dim I As Byte
        'Progetto Lingue
        I = Titolo(Me)
        If FlagEvent = 2 Then
            Text = Text & " 2"
        ElseIf FlagEvent = 3 Then
            Text = Text & " 3"
        End If
    End Sub

End Class
