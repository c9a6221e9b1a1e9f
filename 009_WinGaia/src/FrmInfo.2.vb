Partial Class FrmInfo

    ' The About window is the shell's (005, linked). In WinGaia the engine (WriteControl, SendDato,
    ' the language change) reaches every open form late-bound, so here it carries Slabel0/Slabel1
    ' and InitMessaggi too; it shows no entry and has no text of the language file.
    Public WithEvents Slabel0 As New System.Windows.Forms.Label With {.Visible = False, .Enabled = False}
    Public WithEvents Slabel1 As New System.Windows.Forms.Label With {.Visible = False, .Enabled = False}

    Public Sub InitMessaggi()
    End Sub

End Class
