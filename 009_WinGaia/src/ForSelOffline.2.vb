Partial Class ForSelOffline

    ' The engine (WriteControl, SendDato) sets Slabel0/Slabel1 on every open form but MDIForm and
    ' FrmSeriale, so the machine-type choice carries them too; it shows no entry.
    Public WithEvents Slabel0 As New System.Windows.Forms.Label With {.Visible = False, .Enabled = False}
    Public WithEvents Slabel1 As New System.Windows.Forms.Label With {.Visible = False, .Enabled = False}

End Class
