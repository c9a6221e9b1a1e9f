<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSconti
    Inherits FrmPrezzi

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox_51 = New System.Windows.Forms.TextBox
        Me.HScrollBar_51 = New System.Windows.Forms.HScrollBar
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.TextBox_51)
        Me.GroupBox2.Controls.Add(Me.HScrollBar_51)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 484)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(686, 59)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sconti extra"
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Location = New System.Drawing.Point(5, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(102, 20)
        Me.Label51.TabIndex = 106
        Me.Label51.Text = "Sconto fedeltà"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_51
        '
        Me.TextBox_51.Location = New System.Drawing.Point(113, 25)
        Me.TextBox_51.Name = "TextBox_51"
        Me.TextBox_51.ReadOnly = True
        Me.TextBox_51.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_51.TabIndex = 107
        Me.TextBox_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_51
        '
        Me.HScrollBar_51.LargeChange = 10
        Me.HScrollBar_51.Location = New System.Drawing.Point(167, 25)
        Me.HScrollBar_51.Maximum = 32767
        Me.HScrollBar_51.Minimum = -32768
        Me.HScrollBar_51.Name = "HScrollBar_51"
        Me.HScrollBar_51.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_51.TabIndex = 108
        '
        'FrmSconti
        '
        Me.ClientSize = New System.Drawing.Size(711, 555)
        Me.Controls.Add(Me.GroupBox2)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox_51 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_51 As System.Windows.Forms.HScrollBar
End Class
