''' <summary>
''' Configurazione > Tecnico (level 5): the password enable (EPMA_ABPASSW) and the six passwords
''' (EPMA_PASSWORD, RAM twins at RAMA_PASSWORD). The group opens once every value is in.
''' </summary>
Public Class FrmTecnico

    Private OnInit As Boolean = True
    Dim nr As Byte

    Private Sub FrmTecnico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form.CheckForIllegalCrossThreadCalls = False
        MdiParent = MDIForm
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        Call AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer fires only once.
        Timer1.Enabled = False
        Seriale.Ondat(EPMA_ABPASSW)
        For i = 0 To 5
            Seriale.Ondat(EPMA_PASSWORD + i)
        Next
    End Sub

    Private Sub FrmTecnico_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(EPMA_ABPASSW)
        For i = 0 To 5
            Seriale.Offdat(EPMA_PASSWORD + i)
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim n As Long = Val(Slabel0.Text)
        Dim v As Long = Val(Slabel1.Text)
        Dim c As NumericUpDown

        Select Case n
            Case EPMA_ABPASSW
                c = NumericUpDown1
            Case EPMA_PASSWORD To EPMA_PASSWORD + 5
                ' Password 1 is NumericUpDown2, password 6 NumericUpDown7.
                c = GroupBox1.Controls("NumericUpDown" & (n - EPMA_PASSWORD + 2))
            Case Else
                Exit Sub
        End Select
        ' A value past the box's range is shown at its limit.
        Dim OldInit As Boolean = OnInit
        OnInit = True
        c.Value = Math.Min(v, c.Maximum)
        OnInit = OldInit

        ' Editing opens and writes start once all seven values have been read.
        If nr < 7 Then
            nr += 1
            If nr = 7 Then
                GroupBox1.Enabled = True
                OnInit = False
            End If
        End If
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown7.ValueChanged

        ' This skips writes while the values fill the controls.
        If OnInit Then Exit Sub

        Dim i As Integer = CInt(Mid(sender.Name, 14))
        If i = 1 Then
            WriteControl(EPMA_ABPASSW, 0, sender.Value)
        Else
            WriteControl(EPMA_PASSWORD + i - 2, RAMA_PASSWORD + i - 2, sender.Value)
        End If
    End Sub

End Class
