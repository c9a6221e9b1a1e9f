Partial Class frmBattuteS3
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Friend WithEvents Label6_65 As System.Windows.Forms.Label
    Friend WithEvents Label6_64 As System.Windows.Forms.Label
    Friend WithEvents Label6_63 As System.Windows.Forms.Label
    Friend WithEvents Label6_62 As System.Windows.Forms.Label
    Friend WithEvents Label6_61 As System.Windows.Forms.Label
    Friend WithEvents Label5_70 As System.Windows.Forms.Label
    Friend WithEvents Label5_69 As System.Windows.Forms.Label
    Friend WithEvents Label5_68 As System.Windows.Forms.Label
    Friend WithEvents Label5_67 As System.Windows.Forms.Label
    Friend WithEvents Label5_66 As System.Windows.Forms.Label
    Friend WithEvents Label5_65 As System.Windows.Forms.Label
    Friend WithEvents Label5_64 As System.Windows.Forms.Label
    Friend WithEvents Label5_63 As System.Windows.Forms.Label
    Friend WithEvents Label5_62 As System.Windows.Forms.Label
    Friend WithEvents Label5_61 As System.Windows.Forms.Label
    Friend WithEvents Label6_60 As System.Windows.Forms.Label
    Friend WithEvents Label6_59 As System.Windows.Forms.Label
    Friend WithEvents Label6_58 As System.Windows.Forms.Label
    Friend WithEvents Label6_57 As System.Windows.Forms.Label
    Friend WithEvents Label6_56 As System.Windows.Forms.Label
    Friend WithEvents Label6_55 As System.Windows.Forms.Label
    Friend WithEvents Label6_54 As System.Windows.Forms.Label
    Friend WithEvents Label6_53 As System.Windows.Forms.Label
    Friend WithEvents Label6_52 As System.Windows.Forms.Label
    Friend WithEvents Label6_51 As System.Windows.Forms.Label
    Friend WithEvents Label5_60 As System.Windows.Forms.Label
    Friend WithEvents Label5_59 As System.Windows.Forms.Label
    Friend WithEvents Label5_58 As System.Windows.Forms.Label
    Friend WithEvents Label5_57 As System.Windows.Forms.Label
    Friend WithEvents Label5_56 As System.Windows.Forms.Label
    Friend WithEvents Label5_55 As System.Windows.Forms.Label
    Friend WithEvents Label5_54 As System.Windows.Forms.Label
    Friend WithEvents Label5_53 As System.Windows.Forms.Label
    Friend WithEvents Label5_52 As System.Windows.Forms.Label
    Friend WithEvents Label5_51 As System.Windows.Forms.Label
    Friend WithEvents Label6_50 As System.Windows.Forms.Label
    Friend WithEvents Label6_49 As System.Windows.Forms.Label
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
#End Region

End Class
