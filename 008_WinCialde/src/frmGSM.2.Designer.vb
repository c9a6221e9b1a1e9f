Partial Class frmGSM
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonOPEN As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonSAVE As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonWRITEALL As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4_2 As System.Windows.Forms.Label
    Friend WithEvents Label4_1 As System.Windows.Forms.Label
    Friend WithEvents TextBox4_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4_1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5_7 As System.Windows.Forms.Label
    Friend WithEvents Label5_6 As System.Windows.Forms.Label
    Friend WithEvents Label5_5 As System.Windows.Forms.Label
    Friend WithEvents Label5_4 As System.Windows.Forms.Label
    Friend WithEvents Label5_3 As System.Windows.Forms.Label
    Friend WithEvents Label5_2 As System.Windows.Forms.Label
    Friend WithEvents Label5_1 As System.Windows.Forms.Label
    Friend WithEvents TextBox5_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5_1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label3_3 As System.Windows.Forms.Label
    Friend WithEvents Label3_2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3_1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar0 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2_3 As System.Windows.Forms.Label
    Friend WithEvents Label2_2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox2_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2_1 As System.Windows.Forms.Label

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label

End Class
