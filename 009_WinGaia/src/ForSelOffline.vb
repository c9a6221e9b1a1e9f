''' <summary>
''' An MDI child form for offline setup that lets the user pick a machine type and a slave flag.
''' Loading resets TipoMacchina and slaveC, and a combo choice writes the type to both
''' DatiEeprom(56) and TipoMacchina.
''' </summary>
Public Class ForSelOffline


    Private Sub ForSelOffline_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIForm
        TipoMacchina = 0
        slaveC = False

        InitMessaggi()
    End Sub

    Public Sub InitMessaggi()

        Call AggiornaLabel(Me)

    End Sub

    Private Sub Combo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Index 10 is stored as 11, so selecting the eleventh entry writes 11. Every other index
        ' is stored unchanged.
        If ComboBox1.SelectedIndex = 10 Then
            Valore = 11 'valore caricato su eeprom come tipo macchina
        Else
            Valore = ComboBox1.SelectedIndex
        End If
        TextBox2_0.Text = ComboBox1.Text

        ' If the combo has no selection, the index is -1, and CByte throws an OverflowException.
        DatiEeprom(56) = CByte(Valore)
        TipoMacchina = Valore
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        slaveC = CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
