''' <summary>
''' The serial trace window: SendCommand appends each frame sent (-->) and received (<--) in hex
''' while Troll is set (MDIForm's Log menu).
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class FrmLog
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "FrmLog"
        Me.Text = "Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' The window joins MDIForm and takes its captions from AggiornaLabel; TextBox1 is read-only,
    ''' so only code changes its text.
    ''' </summary>
    Private Sub FrmLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        InitMessaggi()
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub
End Class
