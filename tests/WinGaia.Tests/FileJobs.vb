Public Class FileJobs
    <Fact>
    Public Sub NewFileOpensMachineChoiceAndEnablesMenus()
        Dim m = Main
        Menu("NewFileToolStripMenuItem")
        Dim sel As ForSelOffline = Forms.ForSelOffline
        Assert.True(sel.Visible)
        Assert.True(m.mnuConfigurazione.Enabled)
        CType(Ctl(sel, "ComboBox1"), ComboBox).SelectedIndex = 3
        Assert.Equal(3, CInt(Costanti.DatiEeprom(56)))
        Assert.Equal(3, Costanti.TipoMacchina)
        sel.Close()
    End Sub
End Class
