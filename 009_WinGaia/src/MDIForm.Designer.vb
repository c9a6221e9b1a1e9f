<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.NewFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLoad = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuConnect = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWriteBoard = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConfigurazione = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuConfMacchina = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGenerale = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuSlave1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuSlave2 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuMenuRidotto = New System.Windows.Forms.ToolStripMenuItem
        Me.DevelopmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TecnicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpzioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuOpzioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDecontatori = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuPassword = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuAzionePreventiva = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTempi = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuTempiSoglie = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtraTempiSpiraliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTemperatura = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuSet = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuGrafico = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDosi = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDosi = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuPreselezioni = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPagamento = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuSistemiPagamento = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuMoneteBanconote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVending = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuPrezzi = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuImpostaPrezzi = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuPrezziSelezioni = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuPrezziSettori = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuPrezziBricco = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuPrezziPreselezioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuSconti = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuImpostaSconti = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuScontiChiave = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuScontiPreselezioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDatiVendita = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuTotali = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuBattute = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuBattuteS1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuBattuteS2 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuGratis = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGratisS1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGratisS2 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuBricco = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuProva = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuProvaS1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuProvaS2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuAudit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MoneteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BanconoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemNumber = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuItemNumberSlave1 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuItemNumberSlave2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOrologio = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuTest = New System.Windows.Forms.ToolStripMenuItem
        Me.Lingua = New System.Windows.Forms.ToolStripMenuItem
        Me.COM = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoPrg = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuConfigurazione, Me.mnuOpzioni, Me.mnuTempi, Me.mnuTemperatura, Me.mnuDosi, Me.mnuPagamento, Me.mnuVending, Me.mnuItemNumber, Me.mnuOrologio, Me.MnuTest, Me.Lingua, Me.COM, Me.InfoPrg})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(879, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewFileToolStripMenuItem, Me.smnuLoad, Me.smnuSave, Me.smnuConnect, Me.smnuWriteBoard, Me.smnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Tag = "2"
        Me.mnuFile.Text = "File"
        '
        'NewFileToolStripMenuItem
        '
        Me.NewFileToolStripMenuItem.Name = "NewFileToolStripMenuItem"
        Me.NewFileToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.NewFileToolStripMenuItem.Text = "New File"
        '
        'smnuLoad
        '
        Me.smnuLoad.Name = "smnuLoad"
        Me.smnuLoad.Size = New System.Drawing.Size(142, 22)
        Me.smnuLoad.Tag = "3"
        Me.smnuLoad.Text = "Load"
        '
        'smnuSave
        '
        Me.smnuSave.Enabled = False
        Me.smnuSave.Name = "smnuSave"
        Me.smnuSave.Size = New System.Drawing.Size(142, 22)
        Me.smnuSave.Tag = "4"
        Me.smnuSave.Text = "Save"
        '
        'smnuConnect
        '
        Me.smnuConnect.Name = "smnuConnect"
        Me.smnuConnect.Size = New System.Drawing.Size(142, 22)
        Me.smnuConnect.Tag = ""
        Me.smnuConnect.Text = "Connect"
        '
        'smnuWriteBoard
        '
        Me.smnuWriteBoard.Name = "smnuWriteBoard"
        Me.smnuWriteBoard.Size = New System.Drawing.Size(142, 22)
        Me.smnuWriteBoard.Tag = "6"
        Me.smnuWriteBoard.Text = "Write Board"
        '
        'smnuExit
        '
        Me.smnuExit.Name = "smnuExit"
        Me.smnuExit.Size = New System.Drawing.Size(142, 22)
        Me.smnuExit.Tag = "7"
        Me.smnuExit.Text = "Exit"
        '
        'mnuConfigurazione
        '
        Me.mnuConfigurazione.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuConfMacchina, Me.smnuMenuRidotto, Me.DevelopmentToolStripMenuItem, Me.TecnicoToolStripMenuItem})
        Me.mnuConfigurazione.Name = "mnuConfigurazione"
        Me.mnuConfigurazione.Size = New System.Drawing.Size(91, 20)
        Me.mnuConfigurazione.Tag = "8"
        Me.mnuConfigurazione.Text = "Configurazione"
        '
        'smnuConfMacchina
        '
        Me.smnuConfMacchina.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuGenerale, Me.ssmnuSlave1, Me.ssmnuSlave2})
        Me.smnuConfMacchina.Name = "smnuConfMacchina"
        Me.smnuConfMacchina.Size = New System.Drawing.Size(155, 22)
        Me.smnuConfMacchina.Tag = "9"
        Me.smnuConfMacchina.Text = "Conf Macchina"
        '
        'ssmnuGenerale
        '
        Me.ssmnuGenerale.Name = "ssmnuGenerale"
        Me.ssmnuGenerale.Size = New System.Drawing.Size(138, 22)
        Me.ssmnuGenerale.Tag = "10"
        Me.ssmnuGenerale.Text = "Generale"
        '
        'ssmnuSlave1
        '
        Me.ssmnuSlave1.Name = "ssmnuSlave1"
        Me.ssmnuSlave1.Size = New System.Drawing.Size(138, 22)
        Me.ssmnuSlave1.Tag = "11"
        Me.ssmnuSlave1.Text = "Caldo"
        '
        'ssmnuSlave2
        '
        Me.ssmnuSlave2.Enabled = False
        Me.ssmnuSlave2.Name = "ssmnuSlave2"
        Me.ssmnuSlave2.Size = New System.Drawing.Size(138, 22)
        Me.ssmnuSlave2.Tag = "12"
        Me.ssmnuSlave2.Text = "Slave Vega"
        '
        'smnuMenuRidotto
        '
        Me.smnuMenuRidotto.Name = "smnuMenuRidotto"
        Me.smnuMenuRidotto.Size = New System.Drawing.Size(155, 22)
        Me.smnuMenuRidotto.Tag = "13"
        Me.smnuMenuRidotto.Text = "Menu Ridotto"
        '
        'DevelopmentToolStripMenuItem
        '
        Me.DevelopmentToolStripMenuItem.Name = "DevelopmentToolStripMenuItem"
        Me.DevelopmentToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.DevelopmentToolStripMenuItem.Tag = "14"
        Me.DevelopmentToolStripMenuItem.Text = "Development"
        '
        'TecnicoToolStripMenuItem
        '
        Me.TecnicoToolStripMenuItem.Name = "TecnicoToolStripMenuItem"
        Me.TecnicoToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.TecnicoToolStripMenuItem.Text = "Tecnico"
        '
        'mnuOpzioni
        '
        Me.mnuOpzioni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuOpzioni, Me.smnuDecontatori, Me.smnuPassword, Me.smnuAzionePreventiva})
        Me.mnuOpzioni.Name = "mnuOpzioni"
        Me.mnuOpzioni.Size = New System.Drawing.Size(54, 20)
        Me.mnuOpzioni.Tag = "15"
        Me.mnuOpzioni.Text = "Opzioni"
        '
        'smnuOpzioni
        '
        Me.smnuOpzioni.Name = "smnuOpzioni"
        Me.smnuOpzioni.Size = New System.Drawing.Size(172, 22)
        Me.smnuOpzioni.Tag = "15"
        Me.smnuOpzioni.Text = "Opzioni"
        '
        'smnuDecontatori
        '
        Me.smnuDecontatori.Name = "smnuDecontatori"
        Me.smnuDecontatori.Size = New System.Drawing.Size(172, 22)
        Me.smnuDecontatori.Tag = "16"
        Me.smnuDecontatori.Text = "Decontatori"
        '
        'smnuPassword
        '
        Me.smnuPassword.Name = "smnuPassword"
        Me.smnuPassword.Size = New System.Drawing.Size(172, 22)
        Me.smnuPassword.Tag = "17"
        Me.smnuPassword.Text = "Password"
        '
        'smnuAzionePreventiva
        '
        Me.smnuAzionePreventiva.Name = "smnuAzionePreventiva"
        Me.smnuAzionePreventiva.Size = New System.Drawing.Size(172, 22)
        Me.smnuAzionePreventiva.Tag = "18"
        Me.smnuAzionePreventiva.Text = "Azione Preventiva"
        '
        'mnuTempi
        '
        Me.mnuTempi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuTempiSoglie, Me.ExtraTempiSpiraliToolStripMenuItem})
        Me.mnuTempi.Name = "mnuTempi"
        Me.mnuTempi.Size = New System.Drawing.Size(47, 20)
        Me.mnuTempi.Tag = "19"
        Me.mnuTempi.Text = "Tempi"
        '
        'smnuTempiSoglie
        '
        Me.smnuTempiSoglie.Name = "smnuTempiSoglie"
        Me.smnuTempiSoglie.Size = New System.Drawing.Size(173, 22)
        Me.smnuTempiSoglie.Tag = "20"
        Me.smnuTempiSoglie.Text = "Tempi & Soglie "
        '
        'ExtraTempiSpiraliToolStripMenuItem
        '
        Me.ExtraTempiSpiraliToolStripMenuItem.Enabled = False
        Me.ExtraTempiSpiraliToolStripMenuItem.Name = "ExtraTempiSpiraliToolStripMenuItem"
        Me.ExtraTempiSpiraliToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ExtraTempiSpiraliToolStripMenuItem.Tag = "56"
        Me.ExtraTempiSpiraliToolStripMenuItem.Text = "Extra Tempi Spirali"
        '
        'mnuTemperatura
        '
        Me.mnuTemperatura.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuSet, Me.smnuGrafico})
        Me.mnuTemperatura.Name = "mnuTemperatura"
        Me.mnuTemperatura.Size = New System.Drawing.Size(81, 20)
        Me.mnuTemperatura.Tag = "21"
        Me.mnuTemperatura.Text = "Temperatura"
        '
        'smnuSet
        '
        Me.smnuSet.Name = "smnuSet"
        Me.smnuSet.Size = New System.Drawing.Size(119, 22)
        Me.smnuSet.Tag = "22"
        Me.smnuSet.Text = "Set"
        '
        'smnuGrafico
        '
        Me.smnuGrafico.Name = "smnuGrafico"
        Me.smnuGrafico.Size = New System.Drawing.Size(119, 22)
        Me.smnuGrafico.Tag = "23"
        Me.smnuGrafico.Text = "Grafico"
        '
        'mnuDosi
        '
        Me.mnuDosi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuDosi, Me.smnuPreselezioni})
        Me.mnuDosi.Name = "mnuDosi"
        Me.mnuDosi.Size = New System.Drawing.Size(39, 20)
        Me.mnuDosi.Tag = "24"
        Me.mnuDosi.Text = "Dosi"
        '
        'smnuDosi
        '
        Me.smnuDosi.Name = "smnuDosi"
        Me.smnuDosi.Size = New System.Drawing.Size(141, 22)
        Me.smnuDosi.Tag = "24"
        Me.smnuDosi.Text = "Dosi"
        '
        'smnuPreselezioni
        '
        Me.smnuPreselezioni.Name = "smnuPreselezioni"
        Me.smnuPreselezioni.Size = New System.Drawing.Size(141, 22)
        Me.smnuPreselezioni.Tag = "25"
        Me.smnuPreselezioni.Text = "Preselezioni"
        '
        'mnuPagamento
        '
        Me.mnuPagamento.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuSistemiPagamento, Me.smnuMoneteBanconote})
        Me.mnuPagamento.Name = "mnuPagamento"
        Me.mnuPagamento.Size = New System.Drawing.Size(73, 20)
        Me.mnuPagamento.Tag = "26"
        Me.mnuPagamento.Text = "Pagamento"
        '
        'smnuSistemiPagamento
        '
        Me.smnuSistemiPagamento.Name = "smnuSistemiPagamento"
        Me.smnuSistemiPagamento.Size = New System.Drawing.Size(186, 22)
        Me.smnuSistemiPagamento.Tag = "27"
        Me.smnuSistemiPagamento.Text = "Sistemi di Pagamento"
        '
        'smnuMoneteBanconote
        '
        Me.smnuMoneteBanconote.Name = "smnuMoneteBanconote"
        Me.smnuMoneteBanconote.Size = New System.Drawing.Size(186, 22)
        Me.smnuMoneteBanconote.Tag = "28"
        Me.smnuMoneteBanconote.Text = "Monete &  Banconote"
        '
        'mnuVending
        '
        Me.mnuVending.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuPrezzi, Me.smnuSconti, Me.smnuDatiVendita})
        Me.mnuVending.Name = "mnuVending"
        Me.mnuVending.Size = New System.Drawing.Size(57, 20)
        Me.mnuVending.Tag = "29"
        Me.mnuVending.Text = "Vending"
        '
        'smnuPrezzi
        '
        Me.smnuPrezzi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuImpostaPrezzi, Me.ssmnuPrezziSelezioni, Me.ssmnuPrezziSettori, Me.ssmnuPrezziBricco, Me.ssmnuPrezziPreselezioni})
        Me.smnuPrezzi.Name = "smnuPrezzi"
        Me.smnuPrezzi.Size = New System.Drawing.Size(143, 22)
        Me.smnuPrezzi.Tag = "30"
        Me.smnuPrezzi.Text = "Prezzi"
        '
        'ssmnuImpostaPrezzi
        '
        Me.ssmnuImpostaPrezzi.Name = "ssmnuImpostaPrezzi"
        Me.ssmnuImpostaPrezzi.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuImpostaPrezzi.Tag = "31"
        Me.ssmnuImpostaPrezzi.Text = "Imposta Prezzi"
        '
        'ssmnuPrezziSelezioni
        '
        Me.ssmnuPrezziSelezioni.Name = "ssmnuPrezziSelezioni"
        Me.ssmnuPrezziSelezioni.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziSelezioni.Tag = "32"
        Me.ssmnuPrezziSelezioni.Text = "Prezzi Selezioni"
        '
        'ssmnuPrezziSettori
        '
        Me.ssmnuPrezziSettori.Enabled = False
        Me.ssmnuPrezziSettori.Name = "ssmnuPrezziSettori"
        Me.ssmnuPrezziSettori.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziSettori.Tag = "33"
        Me.ssmnuPrezziSettori.Text = "Prezzi Settori"
        '
        'ssmnuPrezziBricco
        '
        Me.ssmnuPrezziBricco.Name = "ssmnuPrezziBricco"
        Me.ssmnuPrezziBricco.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziBricco.Tag = "34"
        Me.ssmnuPrezziBricco.Text = "Prezzi Bricco"
        '
        'ssmnuPrezziPreselezioni
        '
        Me.ssmnuPrezziPreselezioni.Name = "ssmnuPrezziPreselezioni"
        Me.ssmnuPrezziPreselezioni.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziPreselezioni.Tag = "35"
        Me.ssmnuPrezziPreselezioni.Text = "Prezzi Preselezioni"
        '
        'smnuSconti
        '
        Me.smnuSconti.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuImpostaSconti, Me.ssmnuScontiChiave, Me.ssmnuScontiPreselezioni})
        Me.smnuSconti.Name = "smnuSconti"
        Me.smnuSconti.Size = New System.Drawing.Size(143, 22)
        Me.smnuSconti.Tag = "36"
        Me.smnuSconti.Text = "Sconti"
        '
        'ssmnuImpostaSconti
        '
        Me.ssmnuImpostaSconti.Name = "ssmnuImpostaSconti"
        Me.ssmnuImpostaSconti.Size = New System.Drawing.Size(173, 22)
        Me.ssmnuImpostaSconti.Tag = "37"
        Me.ssmnuImpostaSconti.Text = "Imposta Sconti"
        '
        'ssmnuScontiChiave
        '
        Me.ssmnuScontiChiave.Name = "ssmnuScontiChiave"
        Me.ssmnuScontiChiave.Size = New System.Drawing.Size(173, 22)
        Me.ssmnuScontiChiave.Tag = "38"
        Me.ssmnuScontiChiave.Text = "Sconti Chiave"
        '
        'ssmnuScontiPreselezioni
        '
        Me.ssmnuScontiPreselezioni.Name = "ssmnuScontiPreselezioni"
        Me.ssmnuScontiPreselezioni.Size = New System.Drawing.Size(173, 22)
        Me.ssmnuScontiPreselezioni.Tag = "39"
        Me.ssmnuScontiPreselezioni.Text = "Sconti Preselezioni"
        '
        'smnuDatiVendita
        '
        Me.smnuDatiVendita.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuTotali, Me.smnuBattute, Me.smnuGratis, Me.smnuBricco, Me.smnuProva, Me.ToolStripMenuItem1, Me.smnuAudit, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.smnuDatiVendita.Name = "smnuDatiVendita"
        Me.smnuDatiVendita.Size = New System.Drawing.Size(143, 22)
        Me.smnuDatiVendita.Tag = "40"
        Me.smnuDatiVendita.Text = "Dati Vendita"
        '
        'smnuTotali
        '
        Me.smnuTotali.Name = "smnuTotali"
        Me.smnuTotali.Size = New System.Drawing.Size(178, 22)
        Me.smnuTotali.Tag = "41"
        Me.smnuTotali.Text = "Totali"
        '
        'smnuBattute
        '
        Me.smnuBattute.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuBattuteS1, Me.ssmnuBattuteS2})
        Me.smnuBattute.Name = "smnuBattute"
        Me.smnuBattute.Size = New System.Drawing.Size(178, 22)
        Me.smnuBattute.Tag = "42"
        Me.smnuBattute.Text = "Battute"
        '
        'ssmnuBattuteS1
        '
        Me.ssmnuBattuteS1.Name = "ssmnuBattuteS1"
        Me.ssmnuBattuteS1.Size = New System.Drawing.Size(112, 22)
        Me.ssmnuBattuteS1.Tag = "11"
        Me.ssmnuBattuteS1.Text = "Caldo"
        '
        'ssmnuBattuteS2
        '
        Me.ssmnuBattuteS2.Enabled = False
        Me.ssmnuBattuteS2.Name = "ssmnuBattuteS2"
        Me.ssmnuBattuteS2.Size = New System.Drawing.Size(112, 22)
        Me.ssmnuBattuteS2.Tag = "43"
        Me.ssmnuBattuteS2.Text = "Vega"
        '
        'smnuGratis
        '
        Me.smnuGratis.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuGratisS1, Me.ssmnuGratisS2})
        Me.smnuGratis.Name = "smnuGratis"
        Me.smnuGratis.Size = New System.Drawing.Size(178, 22)
        Me.smnuGratis.Tag = "44"
        Me.smnuGratis.Text = "Gratis"
        '
        'ssmnuGratisS1
        '
        Me.ssmnuGratisS1.Name = "ssmnuGratisS1"
        Me.ssmnuGratisS1.Size = New System.Drawing.Size(112, 22)
        Me.ssmnuGratisS1.Tag = "11"
        Me.ssmnuGratisS1.Text = "Caldo"
        '
        'ssmnuGratisS2
        '
        Me.ssmnuGratisS2.Enabled = False
        Me.ssmnuGratisS2.Name = "ssmnuGratisS2"
        Me.ssmnuGratisS2.Size = New System.Drawing.Size(112, 22)
        Me.ssmnuGratisS2.Tag = "43"
        Me.ssmnuGratisS2.Text = "Vega"
        '
        'smnuBricco
        '
        Me.smnuBricco.Name = "smnuBricco"
        Me.smnuBricco.Size = New System.Drawing.Size(178, 22)
        Me.smnuBricco.Tag = "45"
        Me.smnuBricco.Text = "Bricco"
        '
        'smnuProva
        '
        Me.smnuProva.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuProvaS1, Me.ssmnuProvaS2})
        Me.smnuProva.Name = "smnuProva"
        Me.smnuProva.Size = New System.Drawing.Size(178, 22)
        Me.smnuProva.Tag = "46"
        Me.smnuProva.Text = "Prova"
        '
        'ssmnuProvaS1
        '
        Me.ssmnuProvaS1.Name = "ssmnuProvaS1"
        Me.ssmnuProvaS1.Size = New System.Drawing.Size(112, 22)
        Me.ssmnuProvaS1.Tag = "11"
        Me.ssmnuProvaS1.Text = "Caldo"
        '
        'ssmnuProvaS2
        '
        Me.ssmnuProvaS2.Enabled = False
        Me.ssmnuProvaS2.Name = "ssmnuProvaS2"
        Me.ssmnuProvaS2.Size = New System.Drawing.Size(112, 22)
        Me.ssmnuProvaS2.Tag = "43"
        Me.ssmnuProvaS2.Text = "Vega"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem1.Tag = "25"
        Me.ToolStripMenuItem1.Text = "Preselezioni"
        '
        'smnuAudit
        '
        Me.smnuAudit.Name = "smnuAudit"
        Me.smnuAudit.Size = New System.Drawing.Size(178, 22)
        Me.smnuAudit.Tag = "47"
        Me.smnuAudit.Text = "Audit MDB"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoneteToolStripMenuItem, Me.BanconoteToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem2.Tag = "28"
        Me.ToolStripMenuItem2.Text = "Monete & Banconote"
        '
        'MoneteToolStripMenuItem
        '
        Me.MoneteToolStripMenuItem.Name = "MoneteToolStripMenuItem"
        Me.MoneteToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.MoneteToolStripMenuItem.Tag = "53"
        Me.MoneteToolStripMenuItem.Text = "Monete"
        '
        'BanconoteToolStripMenuItem
        '
        Me.BanconoteToolStripMenuItem.Name = "BanconoteToolStripMenuItem"
        Me.BanconoteToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.BanconoteToolStripMenuItem.Tag = "54"
        Me.BanconoteToolStripMenuItem.Text = "Banconote"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem3.Tag = "55"
        Me.ToolStripMenuItem3.Text = "Cancella"
        '
        'mnuItemNumber
        '
        Me.mnuItemNumber.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuItemNumberSlave1, Me.smnuItemNumberSlave2})
        Me.mnuItemNumber.Name = "mnuItemNumber"
        Me.mnuItemNumber.Size = New System.Drawing.Size(81, 20)
        Me.mnuItemNumber.Tag = "48"
        Me.mnuItemNumber.Text = "Item Number"
        '
        'smnuItemNumberSlave1
        '
        Me.smnuItemNumberSlave1.Name = "smnuItemNumberSlave1"
        Me.smnuItemNumberSlave1.Size = New System.Drawing.Size(112, 22)
        Me.smnuItemNumberSlave1.Tag = "11"
        Me.smnuItemNumberSlave1.Text = "Caldo"
        '
        'smnuItemNumberSlave2
        '
        Me.smnuItemNumberSlave2.Enabled = False
        Me.smnuItemNumberSlave2.Name = "smnuItemNumberSlave2"
        Me.smnuItemNumberSlave2.Size = New System.Drawing.Size(112, 22)
        Me.smnuItemNumberSlave2.Tag = "43"
        Me.smnuItemNumberSlave2.Text = "Vega"
        '
        'mnuOrologio
        '
        Me.mnuOrologio.Name = "mnuOrologio"
        Me.mnuOrologio.Size = New System.Drawing.Size(59, 20)
        Me.mnuOrologio.Tag = "51"
        Me.mnuOrologio.Text = "Orologio"
        '
        'MnuTest
        '
        Me.MnuTest.Enabled = False
        Me.MnuTest.Name = "MnuTest"
        Me.MnuTest.Size = New System.Drawing.Size(40, 20)
        Me.MnuTest.Tag = "57"
        Me.MnuTest.Text = "Test"
        '
        'Lingua
        '
        Me.Lingua.Name = "Lingua"
        Me.Lingua.Size = New System.Drawing.Size(50, 20)
        Me.Lingua.Tag = "52"
        Me.Lingua.Text = "Lingue"
        '
        'COM
        '
        Me.COM.Name = "COM"
        Me.COM.Size = New System.Drawing.Size(42, 20)
        Me.COM.Text = "COM"
        '
        'InfoPrg
        '
        Me.InfoPrg.Name = "InfoPrg"
        Me.InfoPrg.Size = New System.Drawing.Size(24, 20)
        Me.InfoPrg.Text = "?"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 447)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(879, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel3.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 17)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "prm"
        Me.SaveFileDialog1.Filter = "File tarature  (*.prm)|*.prm"
        Me.SaveFileDialog1.RestoreDirectory = True
        Me.SaveFileDialog1.Title = "Save file"
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        ' ParityReplace = 0 left out: Mono's SerialPort does not implement it (and with Parity None it has no effect).
        Me.SerialPort1.ReadBufferSize = 1024
        Me.SerialPort1.WriteBufferSize = 512
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(879, 469)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MDIForm"
        Me.Tag = "1"
        Me.Text = "WinGaia FennotoSa Fennoto200"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuConnect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConfigurazione As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTempi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTemperatura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuConfMacchina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDosi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuGenerale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuSlave1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuSlave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPrezzi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuSconti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuImpostaPrezzi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziSelezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziSettori As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziBricco As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuImpostaSconti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuScontiChiave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPagamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuTempiSoglie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuItemNumberSlave1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuItemNumberSlave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuDatiVendita As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrologio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuOpzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuDecontatori As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuGrafico As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents smnuMenuRidotto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuWriteBoard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoPrg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents smnuPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuSistemiPagamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuMoneteBanconote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuDosi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPreselezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziPreselezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuScontiPreselezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuAzionePreventiva As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuTotali As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuBattute As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuGratis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuBricco As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuProva As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuAudit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuGratisS1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuGratisS2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuBattuteS1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuBattuteS2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuProvaS1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuProvaS2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lingua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DevelopmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoneteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BanconoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents NewFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtraTempiSpiraliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TecnicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
