''' <summary>
''' Shown by MDIForm after Connect while the first values come in: it requests the machine type
''' (EPMA_TIPOMACCHINA), shows it, takes the two slaves' cells and the slave board's code, and
''' closes itself after 2 s.
''' </summary>
Public Class FrmRead

    Private Sub FrmRead_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        InitMessaggi()
        Seriale.Ondat(EPMA_TIPOMACCHINA)
        Seriale.Ondat(RAMA_SLAVE1)
        Seriale.Ondat(RAMA_SLAVE2)
        Seriale.Ondat(RAMA_CODSLAVE)
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        Call AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub FrmRead_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(EPMA_TIPOMACCHINA)
        Seriale.Offdat(RAMA_SLAVE1)
        Seriale.Offdat(RAMA_SLAVE2)
        Seriale.Offdat(RAMA_CODSLAVE)
        ' The menus follow the board now connected as MDIForm's activation sets them: here (no
        ' window manager) nothing activates MDIForm again once this window closes.
        MDIForm.MDIForm_Activated(MDIForm, EventArgs.Empty)
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Select Case Val(Slabel0.Text)
            Case EPMA_TIPOMACCHINA
                TipoMacchina = Val(Slabel1.Text)
                TextBox1.Text = TipoMacchina
            Case RAMA_SLAVE1
                Slave(0) = Val(Slabel1.Text)
            Case RAMA_SLAVE2
                ' The second slave is there when its cell is not 0.
                Slave(1) = Val(Slabel1.Text)
                slaveC = Slave(1) <> 0
            Case RAMA_CODSLAVE
                CodiceSchedaSlave = Val(Slabel1.Text)
        End Select
    End Sub
End Class
