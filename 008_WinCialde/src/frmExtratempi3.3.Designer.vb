Partial Class frmExtratempi3
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    Friend WithEvents Label1_54 As System.Windows.Forms.Label
    Friend WithEvents Label1_53 As System.Windows.Forms.Label
    Friend WithEvents Label1_52 As System.Windows.Forms.Label
    Friend WithEvents Label1_51 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1_50 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_49 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_48 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_47 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_46 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_45 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_44 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_43 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_42 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_41 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2_50 As System.Windows.Forms.Label
    Friend WithEvents Label2_49 As System.Windows.Forms.Label
    Friend WithEvents Label2_48 As System.Windows.Forms.Label
    Friend WithEvents Label2_47 As System.Windows.Forms.Label
    Friend WithEvents Label2_46 As System.Windows.Forms.Label
    Friend WithEvents Label2_45 As System.Windows.Forms.Label
    Friend WithEvents Label2_44 As System.Windows.Forms.Label
    Friend WithEvents Label2_43 As System.Windows.Forms.Label
    Friend WithEvents Label2_42 As System.Windows.Forms.Label
    Friend WithEvents Label2_41 As System.Windows.Forms.Label
    Friend WithEvents Label1_50 As System.Windows.Forms.Label
    Friend WithEvents Label1_49 As System.Windows.Forms.Label
    Friend WithEvents Label1_48 As System.Windows.Forms.Label
    Friend WithEvents Label1_47 As System.Windows.Forms.Label
    Friend WithEvents Label1_46 As System.Windows.Forms.Label
    Friend WithEvents Label1_45 As System.Windows.Forms.Label
    Friend WithEvents Label1_44 As System.Windows.Forms.Label
    Friend WithEvents Label1_43 As System.Windows.Forms.Label
    Friend WithEvents Label1_42 As System.Windows.Forms.Label
    Friend WithEvents Label1_41 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1_40 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_39 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_38 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_37 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_36 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_35 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_34 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_33 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_32 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_31 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_30 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_29 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_28 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_27 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_26 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_25 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_24 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_23 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_22 As System.Windows.Forms.HScrollBar
#End Region 
End Class
