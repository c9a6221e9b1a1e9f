Partial Class frmProvaS1
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "

    Friend WithEvents Label6_48 As System.Windows.Forms.Label
    Friend WithEvents Label6_47 As System.Windows.Forms.Label
    Friend WithEvents Label6_46 As System.Windows.Forms.Label
    Friend WithEvents Label6_45 As System.Windows.Forms.Label
    Friend WithEvents Label6_44 As System.Windows.Forms.Label
    Friend WithEvents Label6_43 As System.Windows.Forms.Label
    Friend WithEvents Label6_42 As System.Windows.Forms.Label
    Friend WithEvents Label6_41 As System.Windows.Forms.Label
    Friend WithEvents Label5_50 As System.Windows.Forms.Label
    Friend WithEvents Label5_49 As System.Windows.Forms.Label
    Friend WithEvents Label5_48 As System.Windows.Forms.Label
    Friend WithEvents Label5_47 As System.Windows.Forms.Label
    Friend WithEvents Label5_46 As System.Windows.Forms.Label
    Friend WithEvents Label5_45 As System.Windows.Forms.Label
    Friend WithEvents Label5_44 As System.Windows.Forms.Label
    Friend WithEvents Label5_43 As System.Windows.Forms.Label
    Friend WithEvents Label5_42 As System.Windows.Forms.Label
    Friend WithEvents Label5_41 As System.Windows.Forms.Label
    Friend WithEvents Label6_40 As System.Windows.Forms.Label
    Friend WithEvents Label6_39 As System.Windows.Forms.Label
    Friend WithEvents Label6_38 As System.Windows.Forms.Label
    Friend WithEvents Label6_37 As System.Windows.Forms.Label
    Friend WithEvents Label6_36 As System.Windows.Forms.Label
    Friend WithEvents Label6_35 As System.Windows.Forms.Label
    Friend WithEvents Label6_34 As System.Windows.Forms.Label
    Friend WithEvents Label6_33 As System.Windows.Forms.Label
    Friend WithEvents Label6_32 As System.Windows.Forms.Label
    Friend WithEvents Label6_31 As System.Windows.Forms.Label
    Friend WithEvents Label6_30 As System.Windows.Forms.Label
    Friend WithEvents Label6_29 As System.Windows.Forms.Label
    Friend WithEvents Label6_28 As System.Windows.Forms.Label
    Friend WithEvents Label6_27 As System.Windows.Forms.Label
    Friend WithEvents Label6_26 As System.Windows.Forms.Label
    Friend WithEvents Label6_25 As System.Windows.Forms.Label
    Friend WithEvents Label6_24 As System.Windows.Forms.Label
    Friend WithEvents Label6_23 As System.Windows.Forms.Label
    Friend WithEvents Label6_22 As System.Windows.Forms.Label
    Friend WithEvents Label6_21 As System.Windows.Forms.Label
    Friend WithEvents Label5_40 As System.Windows.Forms.Label
    Friend WithEvents Label5_39 As System.Windows.Forms.Label
    Friend WithEvents Label5_38 As System.Windows.Forms.Label
    Friend WithEvents Label5_37 As System.Windows.Forms.Label
    Friend WithEvents Label5_36 As System.Windows.Forms.Label
    Friend WithEvents Label5_35 As System.Windows.Forms.Label
    Friend WithEvents Label5_34 As System.Windows.Forms.Label
    Friend WithEvents Label5_33 As System.Windows.Forms.Label
    Friend WithEvents Label5_32 As System.Windows.Forms.Label
    Friend WithEvents Label5_31 As System.Windows.Forms.Label
    Friend WithEvents Label5_30 As System.Windows.Forms.Label
    Friend WithEvents Label5_29 As System.Windows.Forms.Label
    Friend WithEvents Label5_28 As System.Windows.Forms.Label
    Friend WithEvents Label5_27 As System.Windows.Forms.Label
    Friend WithEvents Label5_26 As System.Windows.Forms.Label
    Friend WithEvents Label5_25 As System.Windows.Forms.Label
    Friend WithEvents Label5_24 As System.Windows.Forms.Label
    Friend WithEvents Label5_23 As System.Windows.Forms.Label
    Friend WithEvents Label5_22 As System.Windows.Forms.Label
    Friend WithEvents Label5_21 As System.Windows.Forms.Label
    Friend WithEvents Label6_20 As System.Windows.Forms.Label
    Friend WithEvents Label6_19 As System.Windows.Forms.Label
    Friend WithEvents Label6_18 As System.Windows.Forms.Label
    Friend WithEvents Label6_17 As System.Windows.Forms.Label
    Friend WithEvents Label6_16 As System.Windows.Forms.Label
    Friend WithEvents Label6_15 As System.Windows.Forms.Label
    Friend WithEvents Label6_14 As System.Windows.Forms.Label
    Friend WithEvents Label6_13 As System.Windows.Forms.Label
    Friend WithEvents Label6_12 As System.Windows.Forms.Label
    Friend WithEvents Label6_11 As System.Windows.Forms.Label
    Friend WithEvents Label6_10 As System.Windows.Forms.Label
    Friend WithEvents Label6_9 As System.Windows.Forms.Label
    Friend WithEvents Label6_8 As System.Windows.Forms.Label
    Friend WithEvents Label6_7 As System.Windows.Forms.Label
    Friend WithEvents Label6_6 As System.Windows.Forms.Label
    Friend WithEvents Label6_5 As System.Windows.Forms.Label
    Friend WithEvents Label6_4 As System.Windows.Forms.Label
    Friend WithEvents Label6_3 As System.Windows.Forms.Label
    Friend WithEvents Label6_2 As System.Windows.Forms.Label
    Friend WithEvents Label6_1 As System.Windows.Forms.Label
    Friend WithEvents Label5_20 As System.Windows.Forms.Label
#End Region 

End Class
