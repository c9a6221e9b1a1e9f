<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLoad = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuConnect = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuWriteBoard = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConfigurazione = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuConfMacchina = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGenerale = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGruppoCialde = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuSlave1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuSlave2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuSlave3 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuMenuRidotto = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpzioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuOpzioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDecontatori = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuPassword = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuMessaggiCustom = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuAzionePreventiva = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTempi = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuTempiSoglie = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuExtraTempiSpirale = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuET2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuET3 = New System.Windows.Forms.ToolStripMenuItem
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
        Me.smnuPromozioni = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuPrezzi = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuImpostaPrezzi = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuPrezziSelezioni = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuPrezziSettori = New System.Windows.Forms.ToolStripMenuItem
        Me.sssmnuSlave2 = New System.Windows.Forms.ToolStripMenuItem
        Me.sssmnuSlave3 = New System.Windows.Forms.ToolStripMenuItem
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
        Me.ssmnuBattuteS3 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuGratis = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGratisS1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGratisS2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGratisS3 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuBricco = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuProva = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuProvaS1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuProvaS2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuProvaS3 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuAudit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemNumber = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuItemNumberSlave1 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuItemNumberSlave2 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuItemNumberSlave3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConnessioneRemota = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuModemGSM = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOrologio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTest = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLingue = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue1 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue2 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue3 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue4 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue5 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue6 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue7 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue8 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLingue9 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCOM = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuCOM1 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuCOM2 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuCOM3 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuCOM4 = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuUSB = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoPrg = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.InOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuConfigurazione, Me.mnuOpzioni, Me.mnuTempi, Me.mnuTemperatura, Me.mnuDosi, Me.mnuPagamento, Me.mnuVending, Me.mnuItemNumber, Me.mnuConnessioneRemota, Me.mnuOrologio, Me.mnuTest, Me.mnuLingue, Me.mnuCOM, Me.InfoPrg})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1003, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuLoad, Me.smnuSave, Me.smnuConnect, Me.smnuWriteBoard, Me.smnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "File"
        '
        'smnuLoad
        '
        Me.smnuLoad.Name = "smnuLoad"
        Me.smnuLoad.Size = New System.Drawing.Size(142, 22)
        Me.smnuLoad.Text = "Load"
        '
        'smnuSave
        '
        Me.smnuSave.Name = "smnuSave"
        Me.smnuSave.Size = New System.Drawing.Size(142, 22)
        Me.smnuSave.Text = "Save"
        '
        'smnuConnect
        '
        Me.smnuConnect.Name = "smnuConnect"
        Me.smnuConnect.Size = New System.Drawing.Size(142, 22)
        Me.smnuConnect.Text = "Connect"
        '
        'smnuWriteBoard
        '
        Me.smnuWriteBoard.Name = "smnuWriteBoard"
        Me.smnuWriteBoard.Size = New System.Drawing.Size(142, 22)
        Me.smnuWriteBoard.Text = "Write Board"
        '
        'smnuExit
        '
        Me.smnuExit.Name = "smnuExit"
        Me.smnuExit.Size = New System.Drawing.Size(142, 22)
        Me.smnuExit.Text = "Exit"
        '
        'mnuConfigurazione
        '
        Me.mnuConfigurazione.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuConfMacchina, Me.smnuMenuRidotto})
        Me.mnuConfigurazione.Name = "mnuConfigurazione"
        Me.mnuConfigurazione.Size = New System.Drawing.Size(91, 20)
        Me.mnuConfigurazione.Text = "Configurazione"
        '
        'smnuConfMacchina
        '
        Me.smnuConfMacchina.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuGenerale, Me.ssmnuGruppoCialde, Me.ssmnuSlave1, Me.ssmnuSlave2, Me.ssmnuSlave3})
        Me.smnuConfMacchina.Name = "smnuConfMacchina"
        Me.smnuConfMacchina.Size = New System.Drawing.Size(155, 22)
        Me.smnuConfMacchina.Text = "Conf Macchina"
        '
        'ssmnuGenerale
        '
        Me.ssmnuGenerale.Name = "ssmnuGenerale"
        Me.ssmnuGenerale.Size = New System.Drawing.Size(152, 22)
        Me.ssmnuGenerale.Text = "Generale"
        '
        'ssmnuGruppoCialde
        '
        Me.ssmnuGruppoCialde.Name = "ssmnuGruppoCialde"
        Me.ssmnuGruppoCialde.Size = New System.Drawing.Size(152, 22)
        Me.ssmnuGruppoCialde.Text = "Gruppo Cialde"
        '
        'ssmnuSlave1
        '
        Me.ssmnuSlave1.Name = "ssmnuSlave1"
        Me.ssmnuSlave1.Size = New System.Drawing.Size(152, 22)
        Me.ssmnuSlave1.Text = "Slave 1"
        '
        'ssmnuSlave2
        '
        Me.ssmnuSlave2.Name = "ssmnuSlave2"
        Me.ssmnuSlave2.Size = New System.Drawing.Size(152, 22)
        Me.ssmnuSlave2.Text = "Slave 2"
        '
        'ssmnuSlave3
        '
        Me.ssmnuSlave3.Name = "ssmnuSlave3"
        Me.ssmnuSlave3.Size = New System.Drawing.Size(152, 22)
        Me.ssmnuSlave3.Text = "Slave 3"
        '
        'smnuMenuRidotto
        '
        Me.smnuMenuRidotto.Name = "smnuMenuRidotto"
        Me.smnuMenuRidotto.Size = New System.Drawing.Size(155, 22)
        Me.smnuMenuRidotto.Text = "Menù Ridotto"
        '
        'mnuOpzioni
        '
        Me.mnuOpzioni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuOpzioni, Me.smnuDecontatori, Me.smnuPassword, Me.smnuMessaggiCustom, Me.smnuAzionePreventiva})
        Me.mnuOpzioni.Name = "mnuOpzioni"
        Me.mnuOpzioni.Size = New System.Drawing.Size(54, 20)
        Me.mnuOpzioni.Text = "Opzioni"
        '
        'smnuOpzioni
        '
        Me.smnuOpzioni.Name = "smnuOpzioni"
        Me.smnuOpzioni.Size = New System.Drawing.Size(172, 22)
        Me.smnuOpzioni.Text = "Opzioni"
        '
        'smnuDecontatori
        '
        Me.smnuDecontatori.Name = "smnuDecontatori"
        Me.smnuDecontatori.Size = New System.Drawing.Size(172, 22)
        Me.smnuDecontatori.Text = "Decontatori"
        '
        'smnuPassword
        '
        Me.smnuPassword.Name = "smnuPassword"
        Me.smnuPassword.Size = New System.Drawing.Size(172, 22)
        Me.smnuPassword.Text = "Password"
        '
        'smnuMessaggiCustom
        '
        Me.smnuMessaggiCustom.Name = "smnuMessaggiCustom"
        Me.smnuMessaggiCustom.Size = New System.Drawing.Size(172, 22)
        Me.smnuMessaggiCustom.Text = "Messaggi Custom"
        '
        'smnuAzionePreventiva
        '
        Me.smnuAzionePreventiva.Name = "smnuAzionePreventiva"
        Me.smnuAzionePreventiva.Size = New System.Drawing.Size(172, 22)
        Me.smnuAzionePreventiva.Text = "Azione Preventiva"
        '
        'mnuTempi
        '
        Me.mnuTempi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuTempiSoglie, Me.smnuExtraTempiSpirale})
        Me.mnuTempi.Name = "mnuTempi"
        Me.mnuTempi.Size = New System.Drawing.Size(47, 20)
        Me.mnuTempi.Text = "Tempi"
        '
        'smnuTempiSoglie
        '
        Me.smnuTempiSoglie.Name = "smnuTempiSoglie"
        Me.smnuTempiSoglie.Size = New System.Drawing.Size(177, 22)
        Me.smnuTempiSoglie.Text = "Tempi & Soglie "
        '
        'smnuExtraTempiSpirale
        '
        Me.smnuExtraTempiSpirale.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuET2, Me.ssmnuET3})
        Me.smnuExtraTempiSpirale.Name = "smnuExtraTempiSpirale"
        Me.smnuExtraTempiSpirale.Size = New System.Drawing.Size(177, 22)
        Me.smnuExtraTempiSpirale.Text = "Extra Tempi Spirale"
        '
        'ssmnuET2
        '
        Me.ssmnuET2.Name = "ssmnuET2"
        Me.ssmnuET2.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuET2.Text = "Slave 2"
        '
        'ssmnuET3
        '
        Me.ssmnuET3.Name = "ssmnuET3"
        Me.ssmnuET3.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuET3.Text = "Slave 3"
        '
        'mnuTemperatura
        '
        Me.mnuTemperatura.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuSet, Me.smnuGrafico})
        Me.mnuTemperatura.Name = "mnuTemperatura"
        Me.mnuTemperatura.Size = New System.Drawing.Size(81, 20)
        Me.mnuTemperatura.Text = "Temperatura"
        '
        'smnuSet
        '
        Me.smnuSet.Name = "smnuSet"
        Me.smnuSet.Size = New System.Drawing.Size(119, 22)
        Me.smnuSet.Text = "Set"
        '
        'smnuGrafico
        '
        Me.smnuGrafico.Name = "smnuGrafico"
        Me.smnuGrafico.Size = New System.Drawing.Size(119, 22)
        Me.smnuGrafico.Text = "Grafico"
        '
        'mnuDosi
        '
        Me.mnuDosi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuDosi, Me.smnuPreselezioni})
        Me.mnuDosi.Name = "mnuDosi"
        Me.mnuDosi.Size = New System.Drawing.Size(39, 20)
        Me.mnuDosi.Text = "Dosi"
        '
        'smnuDosi
        '
        Me.smnuDosi.Name = "smnuDosi"
        Me.smnuDosi.Size = New System.Drawing.Size(141, 22)
        Me.smnuDosi.Text = "Dosi"
        '
        'smnuPreselezioni
        '
        Me.smnuPreselezioni.Name = "smnuPreselezioni"
        Me.smnuPreselezioni.Size = New System.Drawing.Size(141, 22)
        Me.smnuPreselezioni.Text = "Preselezioni"
        '
        'mnuPagamento
        '
        Me.mnuPagamento.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuSistemiPagamento, Me.smnuMoneteBanconote})
        Me.mnuPagamento.Name = "mnuPagamento"
        Me.mnuPagamento.Size = New System.Drawing.Size(73, 20)
        Me.mnuPagamento.Text = "Pagamento"
        '
        'smnuSistemiPagamento
        '
        Me.smnuSistemiPagamento.Name = "smnuSistemiPagamento"
        Me.smnuSistemiPagamento.Size = New System.Drawing.Size(186, 22)
        Me.smnuSistemiPagamento.Text = "Sistemi di Pagamento"
        '
        'smnuMoneteBanconote
        '
        Me.smnuMoneteBanconote.Name = "smnuMoneteBanconote"
        Me.smnuMoneteBanconote.Size = New System.Drawing.Size(186, 22)
        Me.smnuMoneteBanconote.Text = "Monete &  Banconote"
        '
        'mnuVending
        '
        Me.mnuVending.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuPromozioni, Me.smnuPrezzi, Me.smnuSconti, Me.smnuDatiVendita})
        Me.mnuVending.Name = "mnuVending"
        Me.mnuVending.Size = New System.Drawing.Size(57, 20)
        Me.mnuVending.Text = "Vending"
        '
        'smnuPromozioni
        '
        Me.smnuPromozioni.Name = "smnuPromozioni"
        Me.smnuPromozioni.Size = New System.Drawing.Size(143, 22)
        Me.smnuPromozioni.Text = "Promozioni"
        '
        'smnuPrezzi
        '
        Me.smnuPrezzi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuImpostaPrezzi, Me.ssmnuPrezziSelezioni, Me.ssmnuPrezziSettori, Me.ssmnuPrezziBricco, Me.ssmnuPrezziPreselezioni})
        Me.smnuPrezzi.Name = "smnuPrezzi"
        Me.smnuPrezzi.Size = New System.Drawing.Size(143, 22)
        Me.smnuPrezzi.Text = "Prezzi"
        '
        'ssmnuImpostaPrezzi
        '
        Me.ssmnuImpostaPrezzi.Name = "ssmnuImpostaPrezzi"
        Me.ssmnuImpostaPrezzi.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuImpostaPrezzi.Text = "Imposta Prezzi"
        '
        'ssmnuPrezziSelezioni
        '
        Me.ssmnuPrezziSelezioni.Name = "ssmnuPrezziSelezioni"
        Me.ssmnuPrezziSelezioni.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziSelezioni.Text = "Prezzi Selezioni"
        '
        'ssmnuPrezziSettori
        '
        Me.ssmnuPrezziSettori.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sssmnuSlave2, Me.sssmnuSlave3})
        Me.ssmnuPrezziSettori.Name = "ssmnuPrezziSettori"
        Me.ssmnuPrezziSettori.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziSettori.Text = "Prezzi Settori"
        '
        'sssmnuSlave2
        '
        Me.sssmnuSlave2.Name = "sssmnuSlave2"
        Me.sssmnuSlave2.Size = New System.Drawing.Size(120, 22)
        Me.sssmnuSlave2.Text = "Slave 2"
        '
        'sssmnuSlave3
        '
        Me.sssmnuSlave3.Name = "sssmnuSlave3"
        Me.sssmnuSlave3.Size = New System.Drawing.Size(120, 22)
        Me.sssmnuSlave3.Text = "Slave 3"
        '
        'ssmnuPrezziBricco
        '
        Me.ssmnuPrezziBricco.Name = "ssmnuPrezziBricco"
        Me.ssmnuPrezziBricco.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziBricco.Text = "Prezzi Bricco"
        '
        'ssmnuPrezziPreselezioni
        '
        Me.ssmnuPrezziPreselezioni.Name = "ssmnuPrezziPreselezioni"
        Me.ssmnuPrezziPreselezioni.Size = New System.Drawing.Size(172, 22)
        Me.ssmnuPrezziPreselezioni.Text = "Prezzi Preselezioni"
        '
        'smnuSconti
        '
        Me.smnuSconti.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuImpostaSconti, Me.ssmnuScontiChiave, Me.ssmnuScontiPreselezioni})
        Me.smnuSconti.Name = "smnuSconti"
        Me.smnuSconti.Size = New System.Drawing.Size(143, 22)
        Me.smnuSconti.Text = "Sconti"
        '
        'ssmnuImpostaSconti
        '
        Me.ssmnuImpostaSconti.Name = "ssmnuImpostaSconti"
        Me.ssmnuImpostaSconti.Size = New System.Drawing.Size(173, 22)
        Me.ssmnuImpostaSconti.Text = "Imposta Sconti"
        '
        'ssmnuScontiChiave
        '
        Me.ssmnuScontiChiave.Name = "ssmnuScontiChiave"
        Me.ssmnuScontiChiave.Size = New System.Drawing.Size(173, 22)
        Me.ssmnuScontiChiave.Text = "Sconti Chiave"
        '
        'ssmnuScontiPreselezioni
        '
        Me.ssmnuScontiPreselezioni.Name = "ssmnuScontiPreselezioni"
        Me.ssmnuScontiPreselezioni.Size = New System.Drawing.Size(173, 22)
        Me.ssmnuScontiPreselezioni.Text = "Sconti Preselezioni"
        '
        'smnuDatiVendita
        '
        Me.smnuDatiVendita.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuTotali, Me.smnuBattute, Me.smnuGratis, Me.smnuBricco, Me.smnuProva, Me.smnuAudit})
        Me.smnuDatiVendita.Name = "smnuDatiVendita"
        Me.smnuDatiVendita.Size = New System.Drawing.Size(143, 22)
        Me.smnuDatiVendita.Text = "Dati Vendita"
        '
        'smnuTotali
        '
        Me.smnuTotali.Name = "smnuTotali"
        Me.smnuTotali.Size = New System.Drawing.Size(121, 22)
        Me.smnuTotali.Text = "Totali"
        '
        'smnuBattute
        '
        Me.smnuBattute.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuBattuteS1, Me.ssmnuBattuteS2, Me.ssmnuBattuteS3})
        Me.smnuBattute.Name = "smnuBattute"
        Me.smnuBattute.Size = New System.Drawing.Size(121, 22)
        Me.smnuBattute.Text = "Battute"
        '
        'ssmnuBattuteS1
        '
        Me.ssmnuBattuteS1.Name = "ssmnuBattuteS1"
        Me.ssmnuBattuteS1.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuBattuteS1.Text = "Slave 1"
        '
        'ssmnuBattuteS2
        '
        Me.ssmnuBattuteS2.Name = "ssmnuBattuteS2"
        Me.ssmnuBattuteS2.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuBattuteS2.Text = "Slave 2"
        '
        'ssmnuBattuteS3
        '
        Me.ssmnuBattuteS3.Name = "ssmnuBattuteS3"
        Me.ssmnuBattuteS3.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuBattuteS3.Text = "Slave 3"
        '
        'smnuGratis
        '
        Me.smnuGratis.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuGratisS1, Me.ssmnuGratisS2, Me.ssmnuGratisS3})
        Me.smnuGratis.Name = "smnuGratis"
        Me.smnuGratis.Size = New System.Drawing.Size(121, 22)
        Me.smnuGratis.Text = "Gratis"
        '
        'ssmnuGratisS1
        '
        Me.ssmnuGratisS1.Name = "ssmnuGratisS1"
        Me.ssmnuGratisS1.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuGratisS1.Text = "Slave 1"
        '
        'ssmnuGratisS2
        '
        Me.ssmnuGratisS2.Name = "ssmnuGratisS2"
        Me.ssmnuGratisS2.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuGratisS2.Text = "Slave 2"
        '
        'ssmnuGratisS3
        '
        Me.ssmnuGratisS3.Name = "ssmnuGratisS3"
        Me.ssmnuGratisS3.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuGratisS3.Text = "Slave 3"
        '
        'smnuBricco
        '
        Me.smnuBricco.Name = "smnuBricco"
        Me.smnuBricco.Size = New System.Drawing.Size(121, 22)
        Me.smnuBricco.Text = "Bricco"
        '
        'smnuProva
        '
        Me.smnuProva.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuProvaS1, Me.ssmnuProvaS2, Me.ssmnuProvaS3})
        Me.smnuProva.Name = "smnuProva"
        Me.smnuProva.Size = New System.Drawing.Size(121, 22)
        Me.smnuProva.Text = "Prova"
        '
        'ssmnuProvaS1
        '
        Me.ssmnuProvaS1.Name = "ssmnuProvaS1"
        Me.ssmnuProvaS1.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuProvaS1.Text = "Slave 1"
        '
        'ssmnuProvaS2
        '
        Me.ssmnuProvaS2.Name = "ssmnuProvaS2"
        Me.ssmnuProvaS2.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuProvaS2.Text = "Slave 2"
        '
        'ssmnuProvaS3
        '
        Me.ssmnuProvaS3.Name = "ssmnuProvaS3"
        Me.ssmnuProvaS3.Size = New System.Drawing.Size(120, 22)
        Me.ssmnuProvaS3.Text = "Slave 3"
        '
        'smnuAudit
        '
        Me.smnuAudit.Name = "smnuAudit"
        Me.smnuAudit.Size = New System.Drawing.Size(121, 22)
        Me.smnuAudit.Text = "Audit"
        '
        'mnuItemNumber
        '
        Me.mnuItemNumber.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuItemNumberSlave1, Me.smnuItemNumberSlave2, Me.smnuItemNumberSlave3})
        Me.mnuItemNumber.Name = "mnuItemNumber"
        Me.mnuItemNumber.Size = New System.Drawing.Size(81, 20)
        Me.mnuItemNumber.Text = "Item Number"
        '
        'smnuItemNumberSlave1
        '
        Me.smnuItemNumberSlave1.Name = "smnuItemNumberSlave1"
        Me.smnuItemNumberSlave1.Size = New System.Drawing.Size(120, 22)
        Me.smnuItemNumberSlave1.Text = "Slave 1"
        '
        'smnuItemNumberSlave2
        '
        Me.smnuItemNumberSlave2.Name = "smnuItemNumberSlave2"
        Me.smnuItemNumberSlave2.Size = New System.Drawing.Size(120, 22)
        Me.smnuItemNumberSlave2.Text = "Slave 2"
        '
        'smnuItemNumberSlave3
        '
        Me.smnuItemNumberSlave3.Name = "smnuItemNumberSlave3"
        Me.smnuItemNumberSlave3.Size = New System.Drawing.Size(120, 22)
        Me.smnuItemNumberSlave3.Text = "Slave 3"
        '
        'mnuConnessioneRemota
        '
        Me.mnuConnessioneRemota.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuModemGSM})
        Me.mnuConnessioneRemota.Name = "mnuConnessioneRemota"
        Me.mnuConnessioneRemota.Size = New System.Drawing.Size(120, 20)
        Me.mnuConnessioneRemota.Text = "Connessione Remota"
        '
        'smnuModemGSM
        '
        Me.smnuModemGSM.Name = "smnuModemGSM"
        Me.smnuModemGSM.Size = New System.Drawing.Size(143, 22)
        Me.smnuModemGSM.Text = "Modem GSM"
        '
        'mnuOrologio
        '
        Me.mnuOrologio.Name = "mnuOrologio"
        Me.mnuOrologio.Size = New System.Drawing.Size(59, 20)
        Me.mnuOrologio.Text = "Orologio"
        '
        'mnuTest
        '
        Me.mnuTest.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InOutToolStripMenuItem})
        Me.mnuTest.Name = "mnuTest"
        Me.mnuTest.Size = New System.Drawing.Size(40, 20)
        Me.mnuTest.Text = "Test"
        '
        'mnuLingue
        '
        Me.mnuLingue.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuLingue1, Me.smnuLingue2, Me.smnuLingue3, Me.smnuLingue4, Me.smnuLingue5, Me.smnuLingue6, Me.smnuLingue7, Me.smnuLingue8, Me.smnuLingue9})
        Me.mnuLingue.Name = "mnuLingue"
        Me.mnuLingue.Size = New System.Drawing.Size(50, 20)
        Me.mnuLingue.Text = "Lingue"
        '
        'smnuLingue1
        '
        Me.smnuLingue1.Name = "smnuLingue1"
        Me.smnuLingue1.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue1.Text = "1"
        Me.smnuLingue1.Visible = False
        '
        'smnuLingue2
        '
        Me.smnuLingue2.Name = "smnuLingue2"
        Me.smnuLingue2.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue2.Text = "2"
        Me.smnuLingue2.Visible = False
        '
        'smnuLingue3
        '
        Me.smnuLingue3.Name = "smnuLingue3"
        Me.smnuLingue3.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue3.Text = "3"
        Me.smnuLingue3.Visible = False
        '
        'smnuLingue4
        '
        Me.smnuLingue4.Name = "smnuLingue4"
        Me.smnuLingue4.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue4.Text = "4"
        Me.smnuLingue4.Visible = False
        '
        'smnuLingue5
        '
        Me.smnuLingue5.Name = "smnuLingue5"
        Me.smnuLingue5.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue5.Text = "5"
        Me.smnuLingue5.Visible = False
        '
        'smnuLingue6
        '
        Me.smnuLingue6.Name = "smnuLingue6"
        Me.smnuLingue6.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue6.Text = "6"
        Me.smnuLingue6.Visible = False
        '
        'smnuLingue7
        '
        Me.smnuLingue7.Name = "smnuLingue7"
        Me.smnuLingue7.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue7.Text = "7"
        Me.smnuLingue7.Visible = False
        '
        'smnuLingue8
        '
        Me.smnuLingue8.Name = "smnuLingue8"
        Me.smnuLingue8.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue8.Text = "8"
        Me.smnuLingue8.Visible = False
        '
        'smnuLingue9
        '
        Me.smnuLingue9.Name = "smnuLingue9"
        Me.smnuLingue9.Size = New System.Drawing.Size(91, 22)
        Me.smnuLingue9.Text = "9"
        Me.smnuLingue9.Visible = False
        '
        'mnuCOM
        '
        Me.mnuCOM.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuCOM1, Me.smnuCOM2, Me.smnuCOM3, Me.smnuCOM4, Me.smnuUSB})
        Me.mnuCOM.Name = "mnuCOM"
        Me.mnuCOM.Size = New System.Drawing.Size(40, 20)
        Me.mnuCOM.Text = "Com"
        '
        'smnuCOM1
        '
        Me.smnuCOM1.Name = "smnuCOM1"
        Me.smnuCOM1.Size = New System.Drawing.Size(115, 22)
        Me.smnuCOM1.Text = "Com 1"
        '
        'smnuCOM2
        '
        Me.smnuCOM2.Name = "smnuCOM2"
        Me.smnuCOM2.Size = New System.Drawing.Size(115, 22)
        Me.smnuCOM2.Text = "Com 2"
        '
        'smnuCOM3
        '
        Me.smnuCOM3.Name = "smnuCOM3"
        Me.smnuCOM3.Size = New System.Drawing.Size(115, 22)
        Me.smnuCOM3.Text = "Com 3"
        '
        'smnuCOM4
        '
        Me.smnuCOM4.Name = "smnuCOM4"
        Me.smnuCOM4.Size = New System.Drawing.Size(115, 22)
        Me.smnuCOM4.Text = "Com 4"
        '
        'smnuUSB
        '
        Me.smnuUSB.Name = "smnuUSB"
        Me.smnuUSB.Size = New System.Drawing.Size(115, 22)
        Me.smnuUSB.Text = "USB"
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
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 447)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1003, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        'Timer1
        '
        '
        'InOutToolStripMenuItem
        '
        Me.InOutToolStripMenuItem.Name = "InOutToolStripMenuItem"
        Me.InOutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InOutToolStripMenuItem.Text = "In/Out"
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.MENUraltato
        Me.ClientSize = New System.Drawing.Size(1003, 469)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MDIForm"
        Me.Text = "WinCialde"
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
    Friend WithEvents mnuCOM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuCOM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuCOM2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuCOM3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuCOM4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuGenerale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuSlave1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuSlave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPromozioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPrezzi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuSconti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuImpostaPrezzi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziSelezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziSettori As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sssmnuSlave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sssmnuSlave3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziBricco As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuImpostaSconti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuScontiChiave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPagamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuTempiSoglie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuExtraTempiSpirale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuET2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuET3 As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents smnuUSB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuSlave3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuSistemiPagamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuMoneteBanconote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuDosi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuPreselezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuPrezziPreselezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuScontiPreselezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuMessaggiCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuAzionePreventiva As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuItemNumberSlave3 As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ssmnuBattuteS3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuGratisS3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssmnuProvaS3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLingue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuLingue9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConnessioneRemota As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smnuModemGSM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ssmnuGruppoCialde As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
