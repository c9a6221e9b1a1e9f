Partial Class frmProvaS1
    Inherits System.Windows.Forms.Form

#Region "Variabili di stato dei controlli"

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label


#End Region

    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2_60 As System.Windows.Forms.Label
    Friend WithEvents Label2_59 As System.Windows.Forms.Label
    Friend WithEvents Label2_58 As System.Windows.Forms.Label
    Friend WithEvents Label2_57 As System.Windows.Forms.Label
    Friend WithEvents Label2_56 As System.Windows.Forms.Label
    Friend WithEvents Label2_55 As System.Windows.Forms.Label
    Friend WithEvents Label2_54 As System.Windows.Forms.Label
    Friend WithEvents Label2_53 As System.Windows.Forms.Label
    Friend WithEvents Label2_52 As System.Windows.Forms.Label
    Friend WithEvents Label2_51 As System.Windows.Forms.Label
    Friend WithEvents Label1_60 As System.Windows.Forms.Label
    Friend WithEvents Label1_59 As System.Windows.Forms.Label
    Friend WithEvents Label1_58 As System.Windows.Forms.Label
    Friend WithEvents Label1_57 As System.Windows.Forms.Label
    Friend WithEvents Label1_56 As System.Windows.Forms.Label
    Friend WithEvents Label1_55 As System.Windows.Forms.Label
    Friend WithEvents Label1_54 As System.Windows.Forms.Label
    Friend WithEvents Label1_53 As System.Windows.Forms.Label
    Friend WithEvents Label1_52 As System.Windows.Forms.Label
    Friend WithEvents Label1_51 As System.Windows.Forms.Label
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
    Friend WithEvents Label2_40 As System.Windows.Forms.Label
    Friend WithEvents Label2_39 As System.Windows.Forms.Label
    Friend WithEvents Label2_38 As System.Windows.Forms.Label
    Friend WithEvents Label2_37 As System.Windows.Forms.Label
    Friend WithEvents Label2_36 As System.Windows.Forms.Label
    Friend WithEvents Label2_35 As System.Windows.Forms.Label
    Friend WithEvents Label2_34 As System.Windows.Forms.Label
    Friend WithEvents Label2_33 As System.Windows.Forms.Label
    Friend WithEvents Label2_32 As System.Windows.Forms.Label
    Friend WithEvents Label2_31 As System.Windows.Forms.Label
    Friend WithEvents Label2_30 As System.Windows.Forms.Label
    Friend WithEvents Label2_29 As System.Windows.Forms.Label
    Friend WithEvents Label2_28 As System.Windows.Forms.Label
    Friend WithEvents Label2_27 As System.Windows.Forms.Label
    Friend WithEvents Label2_26 As System.Windows.Forms.Label
    Friend WithEvents Label2_25 As System.Windows.Forms.Label
    Friend WithEvents Label2_24 As System.Windows.Forms.Label
    Friend WithEvents Label2_23 As System.Windows.Forms.Label
    Friend WithEvents Label2_22 As System.Windows.Forms.Label
    Friend WithEvents Label2_21 As System.Windows.Forms.Label
    Friend WithEvents Label1_40 As System.Windows.Forms.Label
    Friend WithEvents Label1_39 As System.Windows.Forms.Label
    Friend WithEvents Label1_38 As System.Windows.Forms.Label
    Friend WithEvents Label1_37 As System.Windows.Forms.Label
    Friend WithEvents Label1_36 As System.Windows.Forms.Label
    Friend WithEvents Label1_35 As System.Windows.Forms.Label
    Friend WithEvents Label1_34 As System.Windows.Forms.Label
    Friend WithEvents Label1_33 As System.Windows.Forms.Label
End Class
