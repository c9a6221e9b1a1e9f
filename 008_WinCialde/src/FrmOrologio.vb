' Declares part of a form whose fields are a tab control, labels, a toggle switch from
' AxisDigitalLibrary, and text boxes paired with horizontal scroll bars in two numbered groups.
' When the form closes, its handler first waits for the shared flag Variabili.Aggiorna to become
' False, pumping the message queue meanwhile. It then passes a fixed list of numbers one at a time
' to Seriale.Offdat. The order matters: no Offdat call is made until the wait loop has exited.
Partial Class FrmOrologio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Private WithEvents fields are reachable only inside this class, while the Friend ones can
    ''' also be used elsewhere in the assembly; WithEvents lets methods of this class bind to their
    ''' events with Handles clauses.
    ''' </summary>
    Private WithEvents TextBox3_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Private WithEvents TextBox3_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Private WithEvents TextBox3_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Private WithEvents TextBox3_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents TextBox3_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents TextBox3_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' The 3_ group has seven text box and scroll bar pairs, suffixed 3_1 to 3_7, with no 3_0.
    ''' </summary>
    Private WithEvents TextBox3_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_1 As System.Windows.Forms.HScrollBar
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Private WithEvents Label2_12 As System.Windows.Forms.Label
    Private WithEvents Label2_11 As System.Windows.Forms.Label
    Private WithEvents Label1_34 As System.Windows.Forms.Label
    Private WithEvents AxiSwitchToggleX1_0 As AxisDigitalLibrary.AxiSwitchToggleX
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' The 4_ group has eight pairs, suffixed 4_0 to 4_7, one more than the 3_ group.
    ''' </summary>
    Private WithEvents TextBox4_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents TextBox4_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents TextBox4_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Private WithEvents TextBox4_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Private WithEvents TextBox4_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Private WithEvents TextBox4_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Private WithEvents TextBox4_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Private WithEvents TextBox4_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar4_0 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label44 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs after the form has already closed, on the UI thread, so the wait below holds that
    ''' thread inside DoEvents until it ends.
    ''' </summary>
    Private Sub FrmOrologio_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Do...Loop While tests the condition after the body, so DoEvents runs at least once even
        ' when Aggiorna is already False; while it runs, other queued handlers can execute and
        ' change Aggiorna, and if it never becomes False this handler never returns.
        Do
            My.Application.DoEvents()
        Loop While Variabili.Aggiorna
        ' The first block passes 6799 to 6806 in ascending order, eight calls.
        Seriale.Offdat(6799)
        Seriale.Offdat(6800)
        Seriale.Offdat(6801)
        Seriale.Offdat(6802)
        Seriale.Offdat(6803)
        Seriale.Offdat(6804)
        Seriale.Offdat(6805)
        Seriale.Offdat(6806)
        ' The second block passes 6749 to 6764 in ascending order, sixteen calls.
        Seriale.Offdat(6749)
        Seriale.Offdat(6750)
        Seriale.Offdat(6751)
        Seriale.Offdat(6752)
        Seriale.Offdat(6753)
        Seriale.Offdat(6754)
        Seriale.Offdat(6755)
        Seriale.Offdat(6756)
        Seriale.Offdat(6757)
        Seriale.Offdat(6758)
        Seriale.Offdat(6759)
        Seriale.Offdat(6760)
        Seriale.Offdat(6761)
        Seriale.Offdat(6762)
        Seriale.Offdat(6763)
        Seriale.Offdat(6764)
        ' The last block passes 6766 to 6773, eight calls, which makes 32 calls in all; 6765 is
        ' not among the numbers passed.
        Seriale.Offdat(6766)
        Seriale.Offdat(6767)
        Seriale.Offdat(6768)
        Seriale.Offdat(6769)
        Seriale.Offdat(6770)
        Seriale.Offdat(6771)
        Seriale.Offdat(6772)
        Seriale.Offdat(6773)
    End Sub
End Class
