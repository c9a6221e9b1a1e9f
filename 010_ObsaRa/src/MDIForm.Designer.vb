<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The menu items carry a Tag: the line of the "***MDIForm" section of the .lng that gives
    ''' their text. Each parameter item is named after the form it opens plus "ToolStripMenuItem".
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.FileToolStripMenuItem = Item("FileToolStripMenuItem", "File", 2)
        Me.OpenToolStripMenuItem = Item("OpenToolStripMenuItem", "Open", 3)
        Me.SaveToolStripMenuItem = Item("SaveToolStripMenuItem", "Save", 4)
        Me.ReadBoardToolStripMenuItem = Item("ReadBoardToolStripMenuItem", "Read board > file", 5)
        Me.WriteBoardToolStripMenuItem = Item("WriteBoardToolStripMenuItem", "Write board", 6)
        Me.ExitToolStripMenuItem = Item("ExitToolStripMenuItem", "Exit", 7)
        Me.ConnectToolStripMenuItem = Item("ConnectToolStripMenuItem", "Connect", 8)
        Me.COM = Item("COM", "COM", 9)
        Me.Lingua = Item("Lingua", "Lingua", 10)
        Me.ConfigurazioneMacchinaToolStripMenuItem = Item("ConfigurazioneMacchinaToolStripMenuItem", "Configurazione macchina", 11)
        Me.ParametriToolStripMenuItem = Item("ParametriToolStripMenuItem", "Parametri", 12)
        Me.PagamentiToolStripMenuItem = Item("PagamentiToolStripMenuItem", "Pagamenti", 13)
        Me.FreddoAToolStripMenuItem = Item("FreddoAToolStripMenuItem", "Freddo A", 14)
        Me.FreddoBToolStripMenuItem = Item("FreddoBToolStripMenuItem", "Freddo B", 15)
        Me.TouchToolStripMenuItem = Item("FrmTouchToolStripMenuItem", "Touch", 16)
        Me.OrologioToolStripMenuItem = Item("FrmOrologioToolStripMenuItem", "Orologio", 17)
        Me.TecnicoToolStripMenuItem = Item("TecnicoToolStripMenuItem", "Tecnico", 18)
        Me.LogToolStripMenuItem = Item("LogToolStripMenuItem", "Log", 19)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        Me.SerialPort1.ReadTimeout = 2000
        Me.SerialPort1.WriteTimeout = 2000
        '
        'MenuStrip1
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ReadBoardToolStripMenuItem, Me.WriteBoardToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ConfigurazioneMacchinaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() { _
            Item("FrmConfToolStripMenuItem", "Configurazione generale", 20), Item("FrmConfGraficaToolStripMenuItem", "Configurazione grafica", 21), _
            Item("FrmTastiProgrammazioneToolStripMenuItem", "Tasti programmazione", 22), Item("FrmPasswordToolStripMenuItem", "Password", 23), _
            Item("FrmOpzioniToolStripMenuItem", "Opzioni", 24)})
        Me.ParametriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() { _
            Item("FrmAzionePreToolStripMenuItem", "Azione preventiva", 25), Item("FrmAssPSToolStripMenuItem", "Associazione prezzi - selezioni", 26), _
            Item("FrmAssPBToolStripMenuItem", "Associazione prezzi - bricco", 27), Item("FrmTempiToolStripMenuItem", "Tempi e soglie", 28), _
            Item("FrmTemperatureToolStripMenuItem", "Temperature", 29), Item("FrmMenuRidottoToolStripMenuItem", "Menu ridotto", 30)})
        Me.PagamentiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() { _
            Item("FrmSistemiPagamentoToolStripMenuItem", "Sistemi di pagamento", 31), Item("FrmMoneteBanconoteToolStripMenuItem", "Monete e banconote", 32), _
            Item("FrmPrezziToolStripMenuItem", "Prezzi", 33), Item("FrmScontiToolStripMenuItem", "Sconti", 34), _
            Item("FrmScontiKeyToolStripMenuItem", "Sconti chiave", 35)})
        Me.FreddoAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() { _
            Item("FrmConfFreddoToolStripMenuItem", "Configurazione freddo", 36), Item("FrmSlaveFreddoAToolStripMenuItem", "Parametri slave", 37), _
            Item("FrmAssPSFAToolStripMenuItem", "Associazione prezzi", 38), Item("FrmTentativiCassettoToolStripMenuItem", "Tentativi cassetto", 39), _
            Item("FrmBattuteFreddoAToolStripMenuItem", "Battute", 40), Item("FrmGratisFreddoAToolStripMenuItem", "Gratis", 41), _
            Item("FrmProvaFreddoAToolStripMenuItem", "Prova", 42)})
        Me.FreddoBToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() { _
            Item("FrmSlaveFreddoBToolStripMenuItem", "Parametri slave", 43), Item("FrmAssPSFBToolStripMenuItem", "Associazione prezzi", 44), _
            Item("FrmBattuteFreddoBToolStripMenuItem", "Battute", 45), Item("FrmGratisFreddoBToolStripMenuItem", "Gratis", 46), _
            Item("FrmProvaFreddoBToolStripMenuItem", "Prova", 47)})
        Me.TecnicoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() { _
            Item("FrmTecnicoToolStripMenuItem", "Tecnico", 48), Item("FrmAllarmiToolStripMenuItem", "Storico allarmi", 49)})
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.COM, Me.Lingua, Me.ConfigurazioneMacchinaToolStripMenuItem, Me.ParametriToolStripMenuItem, Me.PagamentiToolStripMenuItem, Me.FreddoAToolStripMenuItem, Me.FreddoBToolStripMenuItem, Me.TouchToolStripMenuItem, Me.OrologioToolStripMenuItem, Me.TecnicoToolStripMenuItem, Me.LogToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 1
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripProgressBar1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 706)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1024, 22)
        Me.StatusStrip.TabIndex = 2
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "TX"
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "RX"
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Text = "ERR"
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 728)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDIForm"
        Me.Text = "WinFENNOTO2Cup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private Function Item(ByVal name As String, ByVal text As String, ByVal tag As Integer) As System.Windows.Forms.ToolStripMenuItem
        Item = New System.Windows.Forms.ToolStripMenuItem(text)
        Item.Name = name
        Item.Tag = CStr(tag)
    End Function

    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lingua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurazioneMacchinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagamentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreddoAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreddoBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TouchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrologioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TecnicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
