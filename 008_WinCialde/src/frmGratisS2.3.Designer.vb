Partial Class frmGratisS2
    Inherits System.Windows.Forms.Form

End Class
