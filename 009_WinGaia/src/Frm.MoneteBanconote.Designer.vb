Partial Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    Friend WithEvents ENAM_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_4 As System.Windows.Forms.Label
    Friend WithEvents ENAM_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_3 As System.Windows.Forms.Label
    Friend WithEvents ENAM_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_2 As System.Windows.Forms.Label
    Friend WithEvents ENAM_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_1 As System.Windows.Forms.Label
    Friend WithEvents ENAM_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_0 As System.Windows.Forms.Label
    Friend WithEvents ENAM_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_15 As System.Windows.Forms.Label
    Friend WithEvents ENAB_15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_14 As System.Windows.Forms.Label
    Friend WithEvents ENAB_14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_13 As System.Windows.Forms.Label
    Friend WithEvents ENAB_13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_12 As System.Windows.Forms.Label
    Friend WithEvents ENAB_12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_11 As System.Windows.Forms.Label
    Friend WithEvents ENAB_11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_10 As System.Windows.Forms.Label
    Friend WithEvents ENAB_10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_9 As System.Windows.Forms.Label
    Friend WithEvents ENAB_9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_8 As System.Windows.Forms.Label
    Friend WithEvents ENAB_8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_7 As System.Windows.Forms.Label
    Friend WithEvents ENAB_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_6 As System.Windows.Forms.Label
    Friend WithEvents ENAB_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_5 As System.Windows.Forms.Label
    Friend WithEvents ENAB_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_4 As System.Windows.Forms.Label
    Friend WithEvents ENAB_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAB_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_2 As System.Windows.Forms.Label
    Friend WithEvents ENAB_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_1 As System.Windows.Forms.Label
    Friend WithEvents ENAB_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAB_0 As System.Windows.Forms.NumericUpDown
End Class
