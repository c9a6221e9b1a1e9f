' A form that, on load, refreshes its label texts, disables every control in three group boxes,
' then starts Timer1 to send codes once. The timer tick passes a fixed list of codes to
' Seriale.Ondat. FormClosed passes the same codes to Seriale.Offdat, including the range that
' depends on Connect. The calls run in the order Load, Tick, FormClosed.
Partial Public Class FrmOpzioni
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Byte

        ' The timer turns itself off first, so each Load sends the code list only once.
        Timer1.Enabled = False
        Call Seriale.Ondat(&HAE)
        If Connect Then
            i = 0
            ' With Connect set, this adds six codes, &HBA to &HBF, just after the &HAA to &HB9
            ' range sent below.
            For i = 0 To 5
                Call Seriale.Ondat(&HBA + i)
            Next
        End If
        For i = 0 To 15
            Call Seriale.Ondat(&HAA + i)
        Next
        Call Seriale.Ondat(&HFBA)
        Call Seriale.Ondat(&H53)
        Call Seriale.Ondat(&H54)
        Call Seriale.Ondat(&H1015)
        Call Seriale.Ondat(&H1017)
        Call Seriale.Ondat(&H130F)
        Call Seriale.Ondat(&H1325)
        Call Seriale.Ondat(&H1327)
        Call Seriale.Ondat(&H132F)
    End Sub

    Private Sub Opzioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctrl As Control

        Call InitMessaggi()

        For Each ctrl In Me.GroupBox1.Controls
            ctrl.Enabled = False
        Next
        For Each ctrl In Me.GroupBox2.Controls
            ctrl.Enabled = False
        Next
        ' Only GroupBox2 is disabled as a whole. GroupBox1 and GroupBox3 have just their child
        ' controls disabled.
        Me.GroupBox2.Enabled = False
        For Each ctrl In Me.GroupBox3.Controls
            ctrl.Enabled = False
        Next
        ' Because the codes go through the timer, they are sent after Load has returned.
        Me.Timer1.Enabled = True
        Me.TopMost = True
        Me.MdiParent = MDIForm
    End Sub
    Public Sub InitMessaggi()

        Call LingueAndCOM.AggiornaLabel(Me)
        Me.Label5.Text = Me.Label5.Text & " 1"
        Me.Label6.Text = Me.Label6.Text & " 2"
        Me.Label7.Text = Me.Label7.Text & " 3"
        Me.Label8.Text = Me.Label8.Text & " 4"
        Me.Label9.Text = Me.Label9.Text & " 5"
        Me.Label10.Text = Me.Label10.Text & " 6"
        Me.Label11.Text = Me.Label11.Text & " 7"
    End Sub

    Private Sub Opzioni_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer
        ' The index runs from 0 to 21, so the codes go from &HAA to &HBF. That covers both ranges
        ' the tick may have sent, whether or not Connect was set.
        For i = 0 To 21
            Call Seriale.Offdat(&HAA + i)
        Next
        Call Seriale.Offdat(&HFBA)
        Call Seriale.Offdat(&H53)
        Call Seriale.Offdat(&H54)
        Call Seriale.Offdat(&H1015)
        Call Seriale.Offdat(&H1017)
        Call Seriale.Offdat(&H130F)
        Call Seriale.Offdat(&H1325)
        Call Seriale.Offdat(&H1327)
        Call Seriale.Offdat(&H132F)
    End Sub
End Class
