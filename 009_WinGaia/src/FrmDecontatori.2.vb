' Form that disables its four tab pages on load and starts Timer1. On the first tick, Timer1 stops
' itself and calls Ondat for a fixed set of codes: 222 through 246, then &H49, &H4D and &H1.
' Closing the form calls Offdat for that same set, in the same order. Load also calls
' InitMessaggi, which hands the form to AggiornaLabel.
Partial Public Class FrmDecontatori
    Inherits System.Windows.Forms.Form

    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox2_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox2_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox2_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox2_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox2_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox2_6 As System.Windows.Forms.TextBox
    Private WithEvents TabPage3 As System.Windows.Forms.TabPage
    Private WithEvents TextBox2_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox0_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_7 As System.Windows.Forms.TextBox

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer before the calls makes this body run once for each time Timer1 is
        ' enabled, which here happens in Load.
        Timer1.Enabled = False
        ' The range is inclusive, so it covers 25 codes, from 222 through 246.
        For i = 222 To 246 '0xde - 0xf6
            Ondat(i)
        Next
        Ondat(&H49)
        Ondat(&H4D)
        Ondat(&H1)
    End Sub

    Private Sub FrmDecontatori_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TabPage1.Enabled = False
        TabPage2.Enabled = False
        TabPage3.Enabled = False
        TabPage4.Enabled = False
        ' Enabling the timer moves the Ondat calls out of Load and into the first tick.
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
        MdiParent = MDIForm
    End Sub

    Private Sub FrmDecontatori_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This list must match the one in Timer1_Tick so that every Ondat code gets an Offdat call
        ' when the form closes.
        For i = 222 To 246 '0xde - 0xf6
            Offdat(i)
        Next
        Offdat(&H49)
        Offdat(&H4D)
        Offdat(&H1)
    End Sub

    Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

End Class
