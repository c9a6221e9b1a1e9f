' Child form of the MDI window that offers two delete actions and labels its controls with texts
' from `lista`, indexed by offsets from `startReturn(Me)`. Both buttons share one click handler,
' which asks for a Yes/No confirmation. If `GetInfo` succeeds, it writes 7 or 8 through
' `WriteControl(0, 4035, …)` and then runs `EraseData`, which shows a one-second progress
' animation before reporting completion.
Partial Public Class FrmCancella
    Private ST As New Stopwatch 'barra di progresso

    Private Sub FrmCancella_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        initMessaggi()
        Label_Info.Text = ""
    End Sub
    Public Sub initMessaggi()
        Call AggiornaLabel(Me)
        Button1.Text = lista(startReturn(Me) + 2)  '   Cancella dati azzerabili
        Button2.Text = lista(startReturn(Me) + 3)  '   Cancella dati non azzerabili
        Label_Info.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        Dim msg As DialogResult
        msg = MessageBox.Show(lista(startReturn(Me) + 5), "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Label_Info.Text = " "
        If msg = DialogResult.Yes Then
            ' The sender's name picks the value: Button1 sends 7 and Button2 sends 8; nothing is
            ' written on No or when `GetInfo` returns False.
            Select Case sender.name
                Case Button1.Name   '  azzerabile
                    If GetInfo() Then
                        Call WriteControl(0, 4035, 7)
                        Call EraseData()
                    End If
                Case Button2.Name
                    If GetInfo() Then
                        Call WriteControl(0, 4035, 8)
                        Call EraseData()
                    End If
            End Select
        End If
    End Sub
    Private Sub EraseData()
        ' Both buttons stay disabled until the animation ends and the done message is set.
        Button1.Enabled = False
        Button2.Enabled = False
        ST = Stopwatch.StartNew
        ProgressBar1.Value = 0
        ' The loop busy-waits on the UI thread for about one second, setting the bar to the
        ' elapsed milliseconds, so 500 ms elapsed gives a value of 500.
        While ST.ElapsedMilliseconds < 1000
            ProgressBar1.Value = ST.ElapsedMilliseconds
        End While
        ST.Stop()
        ProgressBar1.Value = 0
        Label_Info.Text = lista(startReturn(Me) + 6)   'Done..."
        Button1.Enabled = True
        Button2.Enabled = True
    End Sub
End Class
