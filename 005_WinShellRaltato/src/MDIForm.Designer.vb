<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.mnuSoftware = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinModem = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinKey = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuProgMess = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuChipCard = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinPririNix = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinCialde = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinMonza = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinSofia = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWinVend = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLattineBottiglie = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEsci = New System.Windows.Forms.ToolStripMenuItem
        Me.LingueMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSoftware, Me.FileToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1272, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuSoftware
        '
        Me.mnuSoftware.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuWinModem, Me.smnuWinKey, Me.smnuProgMess, Me.smnuChipCard, Me.smnuWinPririNix, Me.smnuWinCialde, Me.smnuWinMonza, Me.smnuWinSofia, Me.smnuWinVend, Me.smnuLattineBottiglie})
        Me.mnuSoftware.Name = "mnuSoftware"
        Me.mnuSoftware.Size = New System.Drawing.Size(63, 20)
        Me.mnuSoftware.Text = "Software"
        '
        'smnuWinModem
        '
        Me.smnuWinModem.Name = "smnuWinModem"
        Me.smnuWinModem.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinModem.Text = "WinModem"
        '
        'smnuWinKey
        '
        Me.smnuWinKey.Name = "smnuWinKey"
        Me.smnuWinKey.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinKey.Text = "WinKey"
        '
        'smnuProgMess
        '
        Me.smnuProgMess.Name = "smnuProgMess"
        Me.smnuProgMess.Size = New System.Drawing.Size(156, 22)
        Me.smnuProgMess.Text = "ProgMess"
        '
        'smnuChipCard
        '
        Me.smnuChipCard.Name = "smnuChipCard"
        Me.smnuChipCard.Size = New System.Drawing.Size(156, 22)
        Me.smnuChipCard.Text = "ChipCard"
        '
        'smnuWinPririNix
        '
        Me.smnuWinPririNix.Name = "smnuWinPririNix"
        Me.smnuWinPririNix.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinPririNix.Text = "WinPririNix"
        '
        'smnuWinCialde
        '
        Me.smnuWinCialde.Name = "smnuWinCialde"
        Me.smnuWinCialde.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinCialde.Text = "WinCialde"
        '
        'smnuWinMonza
        '
        Me.smnuWinMonza.Name = "smnuWinMonza"
        Me.smnuWinMonza.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinMonza.Text = "WinMonza"
        '
        'smnuWinSofia
        '
        Me.smnuWinSofia.Name = "smnuWinSofia"
        Me.smnuWinSofia.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinSofia.Text = "WinSofia"
        '
        'smnuWinVend
        '
        Me.smnuWinVend.Name = "smnuWinVend"
        Me.smnuWinVend.Size = New System.Drawing.Size(156, 22)
        Me.smnuWinVend.Text = "WinVend"
        '
        'smnuLattineBottiglie
        '
        Me.smnuLattineBottiglie.Name = "smnuLattineBottiglie"
        Me.smnuLattineBottiglie.Size = New System.Drawing.Size(156, 22)
        Me.smnuLattineBottiglie.Text = "Lattine&Bottiglie"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "Esc"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramsToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutMeToolStripMenuItem})
        Me.InfoToolStripMenuItem.Image = My.Resources.Resources.w95mbx02
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ProgramsToolStripMenuItem
        '
        Me.ProgramsToolStripMenuItem.Image = My.Resources.Resources.msgbox04
        Me.ProgramsToolStripMenuItem.Name = "ProgramsToolStripMenuItem"
        Me.ProgramsToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ProgramsToolStripMenuItem.Text = "Programs"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(128, 6)
        '
        'AboutMeToolStripMenuItem
        '
        Me.AboutMeToolStripMenuItem.Image = My.Resources.Resources.msgbox02
        Me.AboutMeToolStripMenuItem.Name = "AboutMeToolStripMenuItem"
        Me.AboutMeToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AboutMeToolStripMenuItem.Text = "About me"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEsci})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(44, 20)
        Me.FileMenu.Text = "File"
        '
        'MenuEsci
        '
        Me.MenuEsci.Name = "MenuEsci"
        Me.MenuEsci.Size = New System.Drawing.Size(103, 22)
        Me.MenuEsci.Text = "Esci"
        '
        'LingueMenu
        '
        Me.LingueMenu.Name = "LingueMenu"
        Me.LingueMenu.Size = New System.Drawing.Size(64, 20)
        Me.LingueMenu.Text = "Lingue"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(28, 20)
        Me.HelpMenu.Text = "&?"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(209, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.AboutToolStripMenuItem.Text = "&Informazioni su WinRaltato"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Info Program"
        '
        'StatusStrip
        '
        Me.StatusStrip.Location = New System.Drawing.Point(0, 713)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1272, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(41, 17)
        Me.ToolStripStatusLabel.Text = "Stato"
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Image = My.Resources.Resources.BoardPro
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(452, 341)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(160, 64)
        Me.Button14.TabIndex = 41
        Me.Button14.Text = "BoardPro"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button14, "Launch Read\Write Data Eeprom")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Image = My.Resources.Resources.secur08
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(235, 235)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(160, 64)
        Me.Button12.TabIndex = 39
        Me.Button12.Text = "WinKey"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button12, "Launch WinKey")
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Image = My.Resources.Resources.VSP1
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(878, 129)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(160, 64)
        Me.Button11.TabIndex = 38
        Me.Button11.Text = "VSPS"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button11, "Launch VSPS")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button10.BackColor = System.Drawing.Color.Silver
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Image = My.Resources.Resources.CHIP
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(878, 235)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 64)
        Me.Button10.TabIndex = 37
        Me.Button10.Text = "ChipCard"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button10, "Launch Prg ChipCard")
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = My.Resources.Resources.flashm
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(235, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 64)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "FlashMotorola"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button1, "Launch FlashMotorola")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = My.Resources.Resources.FLASH
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(455, 128)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 64)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "FlashBrilanix"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button2, "Launch FlashBrilanix")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = My.Resources.Resources.MODEM
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(665, 128)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 64)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "WinModem"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button3, "Launch WinModem")
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button18
        '
        Me.Button18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Image = My.Resources.Resources.FONT02
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(452, 235)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(160, 64)
        Me.Button18.TabIndex = 45
        Me.Button18.Text = "ProgMess"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button18, "Launch Message File Modification")
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        '
        'Button19
        '
        Me.Button19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Image = My.Resources.Resources.Connect
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.Location = New System.Drawing.Point(665, 341)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(160, 64)
        Me.Button19.TabIndex = 47
        Me.Button19.Text = "WinPririNix"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button19, "Launch SW Pre-BVM")
        Me.Button19.UseVisualStyleBackColor = False
        Me.Button19.Visible = False
        '
        'Button13
        '
        Me.Button13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Image = My.Resources.Resources.Connect
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(878, 341)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 64)
        Me.Button13.TabIndex = 40
        Me.Button13.Text = "WinBVM"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button13, "Launch SW WinBVM")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button9.BackColor = System.Drawing.Color.Silver
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Image = My.Resources.Resources.Connect
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(665, 553)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 64)
        Me.Button9.TabIndex = 36
        Me.Button9.Text = "WinGaia"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button9, "Launch SW WinGaia")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button8.BackColor = System.Drawing.Color.Silver
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = My.Resources.Resources.Connect
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(235, 553)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 64)
        Me.Button8.TabIndex = 35
        Me.Button8.Text = "WinInCup"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button8, "Launch SW WinInCup")
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = My.Resources.Resources.Connect
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(235, 447)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 64)
        Me.Button7.TabIndex = 34
        Me.Button7.Text = "WinCialde"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button7, "Launch SW WinCialde")
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = My.Resources.Resources.Connect
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(665, 447)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 64)
        Me.Button6.TabIndex = 33
        Me.Button6.Text = "WinSofia"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button6, "Launch SW WinSofia")
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button5.AutoEllipsis = True
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = My.Resources.Resources.Connect
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(452, 553)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 64)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "Lattine&Bottiglie"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button5, "Launch SW WinLattine&Bottiglie")
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = My.Resources.Resources.Connect
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(452, 447)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 64)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "WinMonza"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button4, "Launch SW WinMonza")
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'Button17
        '
        Me.Button17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button17.BackColor = System.Drawing.Color.Silver
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Image = My.Resources.Resources.Connect
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(878, 447)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(160, 64)
        Me.Button17.TabIndex = 44
        Me.Button17.Text = "WinVend"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button17, "Launch SW WinVend")
        Me.Button17.UseVisualStyleBackColor = False
        Me.Button17.Visible = False
        '
        'Button15
        '
        Me.Button15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Image = My.Resources.Resources.FONT02
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(665, 235)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(160, 64)
        Me.Button15.TabIndex = 49
        Me.Button15.Text = "ProgMess_old"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button15, "Launch Message File Modification")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button20.BackColor = System.Drawing.Color.Silver
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Image = My.Resources.Resources.Connect
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.Location = New System.Drawing.Point(878, 553)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(160, 64)
        Me.Button20.TabIndex = 51
        Me.Button20.Text = "WinFENNOTO"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button20, "Launch SW WinFENNOTO")
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Image = My.Resources.Resources.EEProm
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(235, 341)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(160, 64)
        Me.Button16.TabIndex = 44
        Me.Button16.Text = "MsgEeprom"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Button16, "Launch Message Eeprom Programmer")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(751, 455)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 49)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "WinGaia FennotoSa Fennoto200"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1272, 735)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "MDIForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WSW0012-WinShellRaltato "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEsci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LingueMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents mnuSoftware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinModem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuProgMess As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuChipCard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinPririNix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinCialde As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinMonza As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinSofia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWinVend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLattineBottiglie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
