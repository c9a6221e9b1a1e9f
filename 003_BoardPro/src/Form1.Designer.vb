<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuConnect = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCOM = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLanguage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.smnuPrograms = New System.Windows.Forms.ToolStripMenuItem()
        Me.smnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.SP = New System.IO.Ports.SerialPort(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConnect, Me.mnuCOM, Me.mnuLanguage, Me.mnuInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(625, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuConnect
        '
        Me.mnuConnect.Image = My.Resources.Resources.Connect
        Me.mnuConnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnuConnect.Name = "mnuConnect"
        Me.mnuConnect.Size = New System.Drawing.Size(75, 20)
        Me.mnuConnect.Text = "&Connect"
        Me.mnuConnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mnuCOM
        '
        Me.mnuCOM.Image = My.Resources.Resources.COM
        Me.mnuCOM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnuCOM.Name = "mnuCOM"
        Me.mnuCOM.Size = New System.Drawing.Size(56, 20)
        Me.mnuCOM.Text = "&Com"
        Me.mnuCOM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mnuLanguage
        '
        Me.mnuLanguage.Name = "mnuLanguage"
        Me.mnuLanguage.Size = New System.Drawing.Size(66, 20)
        Me.mnuLanguage.Text = "&Language"
        Me.mnuLanguage.Visible = False
        '
        'mnuInfo
        '
        Me.mnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuPrograms, Me.smnuAbout})
        Me.mnuInfo.Image = My.Resources.Resources.w95mbx02
        Me.mnuInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnuInfo.Name = "mnuInfo"
        Me.mnuInfo.Size = New System.Drawing.Size(55, 20)
        Me.mnuInfo.Text = "&Info"
        Me.mnuInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'smnuPrograms
        '
        Me.smnuPrograms.Image = My.Resources.Resources.msgbox02
        Me.smnuPrograms.Name = "smnuPrograms"
        Me.smnuPrograms.Size = New System.Drawing.Size(152, 22)
        Me.smnuPrograms.Text = "&Programs"
        '
        'smnuAbout
        '
        Me.smnuAbout.Image = My.Resources.Resources.msgbox04
        Me.smnuAbout.Name = "smnuAbout"
        Me.smnuAbout.Size = New System.Drawing.Size(152, 22)
        Me.smnuAbout.Text = "&About me"
        '
        'SP
        '
        Me.SP.BaudRate = 19200
        Me.SP.ReadBufferSize = 1024
        Me.SP.WriteBufferSize = 512
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 378)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(625, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(625, 400)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuCOM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLanguage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SP As System.IO.Ports.SerialPort
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents mnuConnect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPrograms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuAbout As System.Windows.Forms.ToolStripMenuItem

End Class
