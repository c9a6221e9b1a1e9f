Partial Class FrmAssPSFB
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAssPSFB))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FullCtr81 = New ObsaRa.FullCtr()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FullCtr80 = New ObsaRa.FullCtr()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.FullCtr10 = New ObsaRa.FullCtr()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.FullCtr11 = New ObsaRa.FullCtr()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.FullCtr12 = New ObsaRa.FullCtr()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.FullCtr13 = New ObsaRa.FullCtr()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.FullCtr14 = New ObsaRa.FullCtr()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.FullCtr15 = New ObsaRa.FullCtr()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.FullCtr16 = New ObsaRa.FullCtr()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.FullCtr17 = New ObsaRa.FullCtr()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.FullCtr18 = New ObsaRa.FullCtr()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.FullCtr19 = New ObsaRa.FullCtr()
        Me.FullCtr70 = New ObsaRa.FullCtr()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FullCtr71 = New ObsaRa.FullCtr()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.FullCtr72 = New ObsaRa.FullCtr()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.FullCtr73 = New ObsaRa.FullCtr()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.FullCtr74 = New ObsaRa.FullCtr()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FullCtr75 = New ObsaRa.FullCtr()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.FullCtr76 = New ObsaRa.FullCtr()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.FullCtr77 = New ObsaRa.FullCtr()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.FullCtr78 = New ObsaRa.FullCtr()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.FullCtr79 = New ObsaRa.FullCtr()
        Me.FullCtr29 = New ObsaRa.FullCtr()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.FullCtr28 = New ObsaRa.FullCtr()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.FullCtr27 = New ObsaRa.FullCtr()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.FullCtr26 = New ObsaRa.FullCtr()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.FullCtr25 = New ObsaRa.FullCtr()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.FullCtr24 = New ObsaRa.FullCtr()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.FullCtr23 = New ObsaRa.FullCtr()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.FullCtr22 = New ObsaRa.FullCtr()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.FullCtr21 = New ObsaRa.FullCtr()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.FullCtr20 = New ObsaRa.FullCtr()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.FullCtr60 = New ObsaRa.FullCtr()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.FullCtr61 = New ObsaRa.FullCtr()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.FullCtr62 = New ObsaRa.FullCtr()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.FullCtr63 = New ObsaRa.FullCtr()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.FullCtr64 = New ObsaRa.FullCtr()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.FullCtr65 = New ObsaRa.FullCtr()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.FullCtr66 = New ObsaRa.FullCtr()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.FullCtr67 = New ObsaRa.FullCtr()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.FullCtr68 = New ObsaRa.FullCtr()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.FullCtr69 = New ObsaRa.FullCtr()
        Me.FullCtr39 = New ObsaRa.FullCtr()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.FullCtr38 = New ObsaRa.FullCtr()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.FullCtr37 = New ObsaRa.FullCtr()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.FullCtr36 = New ObsaRa.FullCtr()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.FullCtr35 = New ObsaRa.FullCtr()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.FullCtr34 = New ObsaRa.FullCtr()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.FullCtr33 = New ObsaRa.FullCtr()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.FullCtr32 = New ObsaRa.FullCtr()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.FullCtr31 = New ObsaRa.FullCtr()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.FullCtr30 = New ObsaRa.FullCtr()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.FullCtr50 = New ObsaRa.FullCtr()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.FullCtr51 = New ObsaRa.FullCtr()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.FullCtr52 = New ObsaRa.FullCtr()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.FullCtr53 = New ObsaRa.FullCtr()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.FullCtr54 = New ObsaRa.FullCtr()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.FullCtr55 = New ObsaRa.FullCtr()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.FullCtr56 = New ObsaRa.FullCtr()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.FullCtr57 = New ObsaRa.FullCtr()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.FullCtr58 = New ObsaRa.FullCtr()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.FullCtr59 = New ObsaRa.FullCtr()
        Me.FullCtr49 = New ObsaRa.FullCtr()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.FullCtr48 = New ObsaRa.FullCtr()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.FullCtr47 = New ObsaRa.FullCtr()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.FullCtr46 = New ObsaRa.FullCtr()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.FullCtr45 = New ObsaRa.FullCtr()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.FullCtr44 = New ObsaRa.FullCtr()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.FullCtr43 = New ObsaRa.FullCtr()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.FullCtr42 = New ObsaRa.FullCtr()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.FullCtr41 = New ObsaRa.FullCtr()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.FullCtr40 = New ObsaRa.FullCtr()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FullCtr81)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FullCtr80)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.FullCtr10)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.FullCtr11)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.FullCtr12)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.FullCtr13)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.FullCtr14)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.FullCtr15)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.FullCtr16)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.FullCtr17)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.FullCtr18)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.FullCtr19)
        Me.GroupBox1.Controls.Add(Me.FullCtr70)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.FullCtr71)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.FullCtr72)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.FullCtr73)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.FullCtr74)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.FullCtr75)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.FullCtr76)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.FullCtr77)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.FullCtr78)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.FullCtr79)
        Me.GroupBox1.Controls.Add(Me.FullCtr29)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.FullCtr28)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.FullCtr27)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.FullCtr26)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.FullCtr25)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.FullCtr24)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.FullCtr23)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.FullCtr22)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.FullCtr21)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.FullCtr20)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.FullCtr60)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.FullCtr61)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.FullCtr62)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.FullCtr63)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.FullCtr64)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.FullCtr65)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.FullCtr66)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.FullCtr67)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.FullCtr68)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.FullCtr69)
        Me.GroupBox1.Controls.Add(Me.FullCtr39)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.FullCtr38)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.FullCtr37)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.FullCtr36)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.FullCtr35)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.FullCtr34)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.FullCtr33)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.FullCtr32)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.FullCtr31)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.FullCtr30)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.FullCtr50)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.FullCtr51)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.FullCtr52)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.FullCtr53)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.FullCtr54)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.FullCtr55)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.FullCtr56)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.FullCtr57)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.FullCtr58)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.FullCtr59)
        Me.GroupBox1.Controls.Add(Me.FullCtr49)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.FullCtr48)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.FullCtr47)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.FullCtr46)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.FullCtr45)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.FullCtr44)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.FullCtr43)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.FullCtr42)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.FullCtr41)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.FullCtr40)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(687, 466)
        Me.GroupBox1.TabIndex = 537
        Me.GroupBox1.TabStop = False
        'Label2
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(534, 439)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Tag = "3"
        Me.Label2.Text = "Prezzo Colonna 2"
        'FullCtr81
        Me.FullCtr81.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr81.Location = New System.Drawing.Point(626, 435)
        Me.FullCtr81.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr81.Name = "FullCtr81"
        Me.FullCtr81.ReadOnly = True
        Me.FullCtr81.ShowTextValue = Nothing
        Me.FullCtr81.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr81.TabIndex = 543
        Me.FullCtr81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label1
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(534, 418)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Tag = "3"
        Me.Label1.Text = "Prezzo Colonna 1"
        'FullCtr80
        Me.FullCtr80.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr80.Location = New System.Drawing.Point(626, 414)
        Me.FullCtr80.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr80.Name = "FullCtr80"
        Me.FullCtr80.ReadOnly = True
        Me.FullCtr80.ShowTextValue = Nothing
        Me.FullCtr80.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr80.TabIndex = 542
        Me.FullCtr80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label14
        Me.Label14.AutoEllipsis = True
        Me.Label14.Location = New System.Drawing.Point(11, 20)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Tag = "2"
        Me.Label14.Text = "Prezzo xx"
        'Label73
        Me.Label73.AutoEllipsis = True
        Me.Label73.Location = New System.Drawing.Point(534, 299)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(90, 13)
        Me.Label73.TabIndex = 78
        Me.Label73.Tag = "2"
        Me.Label73.Text = "Prezzo xx"
        'FullCtr10
        Me.FullCtr10.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr10.Location = New System.Drawing.Point(103, 16)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ReadOnly = True
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr10.TabIndex = 466
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label74
        Me.Label74.AutoEllipsis = True
        Me.Label74.Location = New System.Drawing.Point(534, 278)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(90, 13)
        Me.Label74.TabIndex = 77
        Me.Label74.Tag = "2"
        Me.Label74.Text = "Prezzo xx"
        'FullCtr11
        Me.FullCtr11.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr11.Location = New System.Drawing.Point(103, 37)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ReadOnly = True
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr11.TabIndex = 467
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label75
        Me.Label75.AutoEllipsis = True
        Me.Label75.Location = New System.Drawing.Point(534, 257)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(90, 13)
        Me.Label75.TabIndex = 76
        Me.Label75.Tag = "2"
        Me.Label75.Text = "Prezzo xx"
        'FullCtr12
        Me.FullCtr12.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr12.Location = New System.Drawing.Point(103, 58)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ReadOnly = True
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr12.TabIndex = 468
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label76
        Me.Label76.AutoEllipsis = True
        Me.Label76.Location = New System.Drawing.Point(534, 236)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(90, 13)
        Me.Label76.TabIndex = 75
        Me.Label76.Tag = "2"
        Me.Label76.Text = "Prezzo xx"
        'FullCtr13
        Me.FullCtr13.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr13.Location = New System.Drawing.Point(103, 79)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ReadOnly = True
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr13.TabIndex = 469
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label77
        Me.Label77.AutoEllipsis = True
        Me.Label77.Location = New System.Drawing.Point(534, 215)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(90, 13)
        Me.Label77.TabIndex = 74
        Me.Label77.Tag = "2"
        Me.Label77.Text = "Prezzo xx"
        'FullCtr14
        Me.FullCtr14.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr14.Location = New System.Drawing.Point(103, 100)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ReadOnly = True
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr14.TabIndex = 470
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label78
        Me.Label78.AutoEllipsis = True
        Me.Label78.Location = New System.Drawing.Point(534, 194)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 13)
        Me.Label78.TabIndex = 73
        Me.Label78.Tag = "2"
        Me.Label78.Text = "Prezzo xx"
        'FullCtr15
        Me.FullCtr15.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr15.Location = New System.Drawing.Point(103, 121)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ReadOnly = True
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr15.TabIndex = 471
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label79
        Me.Label79.AutoEllipsis = True
        Me.Label79.Location = New System.Drawing.Point(534, 173)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(90, 13)
        Me.Label79.TabIndex = 72
        Me.Label79.Tag = "2"
        Me.Label79.Text = "Prezzo xx"
        'FullCtr16
        Me.FullCtr16.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr16.Location = New System.Drawing.Point(103, 142)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ReadOnly = True
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr16.TabIndex = 472
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label80
        Me.Label80.AutoEllipsis = True
        Me.Label80.Location = New System.Drawing.Point(534, 152)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(90, 13)
        Me.Label80.TabIndex = 71
        Me.Label80.Tag = "2"
        Me.Label80.Text = "Prezzo xx"
        'FullCtr17
        Me.FullCtr17.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr17.Location = New System.Drawing.Point(103, 163)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ReadOnly = True
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr17.TabIndex = 473
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label81
        Me.Label81.AutoEllipsis = True
        Me.Label81.Location = New System.Drawing.Point(534, 131)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(90, 13)
        Me.Label81.TabIndex = 70
        Me.Label81.Tag = "2"
        Me.Label81.Text = "Prezzo xx"
        'FullCtr18
        Me.FullCtr18.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr18.Location = New System.Drawing.Point(103, 184)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ReadOnly = True
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr18.TabIndex = 474
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label82
        Me.Label82.AutoEllipsis = True
        Me.Label82.Location = New System.Drawing.Point(534, 320)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(90, 13)
        Me.Label82.TabIndex = 79
        Me.Label82.Tag = "2"
        Me.Label82.Text = "Prezzo xx"
        'FullCtr19
        Me.FullCtr19.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr19.Location = New System.Drawing.Point(103, 205)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ReadOnly = True
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr19.TabIndex = 475
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FullCtr70
        Me.FullCtr70.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr70.Location = New System.Drawing.Point(626, 127)
        Me.FullCtr70.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr70.Name = "FullCtr70"
        Me.FullCtr70.ReadOnly = True
        Me.FullCtr70.ShowTextValue = Nothing
        Me.FullCtr70.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr70.TabIndex = 535
        Me.FullCtr70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label13
        Me.Label13.AutoEllipsis = True
        Me.Label13.Location = New System.Drawing.Point(11, 209)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Tag = "2"
        Me.Label13.Text = "Prezzo xx"
        'FullCtr71
        Me.FullCtr71.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr71.Location = New System.Drawing.Point(626, 148)
        Me.FullCtr71.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr71.Name = "FullCtr71"
        Me.FullCtr71.ReadOnly = True
        Me.FullCtr71.ShowTextValue = Nothing
        Me.FullCtr71.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr71.TabIndex = 534
        Me.FullCtr71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label15
        Me.Label15.AutoEllipsis = True
        Me.Label15.Location = New System.Drawing.Point(11, 41)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Tag = "2"
        Me.Label15.Text = "Prezzo xx"
        'FullCtr72
        Me.FullCtr72.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr72.Location = New System.Drawing.Point(626, 169)
        Me.FullCtr72.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr72.Name = "FullCtr72"
        Me.FullCtr72.ReadOnly = True
        Me.FullCtr72.ShowTextValue = Nothing
        Me.FullCtr72.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr72.TabIndex = 533
        Me.FullCtr72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label16
        Me.Label16.AutoEllipsis = True
        Me.Label16.Location = New System.Drawing.Point(11, 62)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Tag = "2"
        Me.Label16.Text = "Prezzo xx"
        'FullCtr73
        Me.FullCtr73.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr73.Location = New System.Drawing.Point(626, 190)
        Me.FullCtr73.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr73.Name = "FullCtr73"
        Me.FullCtr73.ReadOnly = True
        Me.FullCtr73.ShowTextValue = Nothing
        Me.FullCtr73.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr73.TabIndex = 532
        Me.FullCtr73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label17
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(11, 83)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Tag = "2"
        Me.Label17.Text = "Prezzo xx"
        'FullCtr74
        Me.FullCtr74.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr74.Location = New System.Drawing.Point(626, 211)
        Me.FullCtr74.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr74.Name = "FullCtr74"
        Me.FullCtr74.ReadOnly = True
        Me.FullCtr74.ShowTextValue = Nothing
        Me.FullCtr74.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr74.TabIndex = 531
        Me.FullCtr74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label18
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(11, 104)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Tag = "2"
        Me.Label18.Text = "Prezzo xx"
        'FullCtr75
        Me.FullCtr75.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr75.Location = New System.Drawing.Point(626, 232)
        Me.FullCtr75.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr75.Name = "FullCtr75"
        Me.FullCtr75.ReadOnly = True
        Me.FullCtr75.ShowTextValue = Nothing
        Me.FullCtr75.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr75.TabIndex = 530
        Me.FullCtr75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label19
        Me.Label19.AutoEllipsis = True
        Me.Label19.Location = New System.Drawing.Point(11, 125)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Tag = "2"
        Me.Label19.Text = "Prezzo xx"
        'FullCtr76
        Me.FullCtr76.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr76.Location = New System.Drawing.Point(626, 253)
        Me.FullCtr76.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr76.Name = "FullCtr76"
        Me.FullCtr76.ReadOnly = True
        Me.FullCtr76.ShowTextValue = Nothing
        Me.FullCtr76.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr76.TabIndex = 529
        Me.FullCtr76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label20
        Me.Label20.AutoEllipsis = True
        Me.Label20.Location = New System.Drawing.Point(11, 146)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Tag = "2"
        Me.Label20.Text = "Prezzo xx"
        'FullCtr77
        Me.FullCtr77.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr77.Location = New System.Drawing.Point(626, 274)
        Me.FullCtr77.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr77.Name = "FullCtr77"
        Me.FullCtr77.ReadOnly = True
        Me.FullCtr77.ShowTextValue = Nothing
        Me.FullCtr77.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr77.TabIndex = 528
        Me.FullCtr77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label21
        Me.Label21.AutoEllipsis = True
        Me.Label21.Location = New System.Drawing.Point(11, 167)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Tag = "2"
        Me.Label21.Text = "Prezzo xx"
        'FullCtr78
        Me.FullCtr78.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr78.Location = New System.Drawing.Point(626, 295)
        Me.FullCtr78.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr78.Name = "FullCtr78"
        Me.FullCtr78.ReadOnly = True
        Me.FullCtr78.ShowTextValue = Nothing
        Me.FullCtr78.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr78.TabIndex = 527
        Me.FullCtr78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label22
        Me.Label22.AutoEllipsis = True
        Me.Label22.Location = New System.Drawing.Point(11, 188)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Tag = "2"
        Me.Label22.Text = "Prezzo xx"
        'FullCtr79
        Me.FullCtr79.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr79.Location = New System.Drawing.Point(626, 316)
        Me.FullCtr79.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr79.Name = "FullCtr79"
        Me.FullCtr79.ReadOnly = True
        Me.FullCtr79.ShowTextValue = Nothing
        Me.FullCtr79.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr79.TabIndex = 526
        Me.FullCtr79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FullCtr29
        Me.FullCtr29.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr29.Location = New System.Drawing.Point(103, 435)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ReadOnly = True
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr29.TabIndex = 476
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label63
        Me.Label63.AutoEllipsis = True
        Me.Label63.Location = New System.Drawing.Point(354, 418)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(90, 13)
        Me.Label63.TabIndex = 68
        Me.Label63.Tag = "2"
        Me.Label63.Text = "Prezzo xx"
        'FullCtr28
        Me.FullCtr28.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr28.Location = New System.Drawing.Point(103, 414)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ReadOnly = True
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr28.TabIndex = 477
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label64
        Me.Label64.AutoEllipsis = True
        Me.Label64.Location = New System.Drawing.Point(354, 397)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 13)
        Me.Label64.TabIndex = 67
        Me.Label64.Tag = "2"
        Me.Label64.Text = "Prezzo xx"
        'FullCtr27
        Me.FullCtr27.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr27.Location = New System.Drawing.Point(103, 393)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ReadOnly = True
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr27.TabIndex = 478
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label65
        Me.Label65.AutoEllipsis = True
        Me.Label65.Location = New System.Drawing.Point(354, 376)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(90, 13)
        Me.Label65.TabIndex = 66
        Me.Label65.Tag = "2"
        Me.Label65.Text = "Prezzo xx"
        'FullCtr26
        Me.FullCtr26.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr26.Location = New System.Drawing.Point(103, 372)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ReadOnly = True
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr26.TabIndex = 479
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label66
        Me.Label66.AutoEllipsis = True
        Me.Label66.Location = New System.Drawing.Point(354, 355)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(90, 13)
        Me.Label66.TabIndex = 65
        Me.Label66.Tag = "2"
        Me.Label66.Text = "Prezzo xx"
        'FullCtr25
        Me.FullCtr25.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr25.Location = New System.Drawing.Point(103, 351)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ReadOnly = True
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr25.TabIndex = 480
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label67
        Me.Label67.AutoEllipsis = True
        Me.Label67.Location = New System.Drawing.Point(354, 334)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(90, 13)
        Me.Label67.TabIndex = 64
        Me.Label67.Tag = "2"
        Me.Label67.Text = "Prezzo xx"
        'FullCtr24
        Me.FullCtr24.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr24.Location = New System.Drawing.Point(103, 330)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ReadOnly = True
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr24.TabIndex = 481
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label68
        Me.Label68.AutoEllipsis = True
        Me.Label68.Location = New System.Drawing.Point(354, 313)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(90, 13)
        Me.Label68.TabIndex = 63
        Me.Label68.Tag = "2"
        Me.Label68.Text = "Prezzo xx"
        'FullCtr23
        Me.FullCtr23.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr23.Location = New System.Drawing.Point(103, 309)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ReadOnly = True
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr23.TabIndex = 482
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label69
        Me.Label69.AutoEllipsis = True
        Me.Label69.Location = New System.Drawing.Point(354, 292)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(90, 13)
        Me.Label69.TabIndex = 62
        Me.Label69.Tag = "2"
        Me.Label69.Text = "Prezzo xx"
        'FullCtr22
        Me.FullCtr22.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr22.Location = New System.Drawing.Point(103, 288)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ReadOnly = True
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr22.TabIndex = 483
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label70
        Me.Label70.AutoEllipsis = True
        Me.Label70.Location = New System.Drawing.Point(354, 271)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(90, 13)
        Me.Label70.TabIndex = 61
        Me.Label70.Tag = "2"
        Me.Label70.Text = "Prezzo xx"
        'FullCtr21
        Me.FullCtr21.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr21.Location = New System.Drawing.Point(103, 267)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ReadOnly = True
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr21.TabIndex = 484
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label71
        Me.Label71.AutoEllipsis = True
        Me.Label71.Location = New System.Drawing.Point(354, 250)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(90, 13)
        Me.Label71.TabIndex = 60
        Me.Label71.Tag = "2"
        Me.Label71.Text = "Prezzo xx"
        'FullCtr20
        Me.FullCtr20.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr20.Location = New System.Drawing.Point(103, 246)
        Me.FullCtr20.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ReadOnly = True
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr20.TabIndex = 485
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label72
        Me.Label72.AutoEllipsis = True
        Me.Label72.Location = New System.Drawing.Point(354, 439)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 13)
        Me.Label72.TabIndex = 69
        Me.Label72.Tag = "2"
        Me.Label72.Text = "Prezzo xx"
        'Label32
        Me.Label32.AutoEllipsis = True
        Me.Label32.Location = New System.Drawing.Point(11, 439)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 13)
        Me.Label32.TabIndex = 29
        Me.Label32.Tag = "2"
        Me.Label32.Text = "Prezzo xx"
        'FullCtr60
        Me.FullCtr60.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr60.Location = New System.Drawing.Point(446, 246)
        Me.FullCtr60.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr60.Name = "FullCtr60"
        Me.FullCtr60.ReadOnly = True
        Me.FullCtr60.ShowTextValue = Nothing
        Me.FullCtr60.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr60.TabIndex = 525
        Me.FullCtr60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label31
        Me.Label31.AutoEllipsis = True
        Me.Label31.Location = New System.Drawing.Point(11, 250)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Tag = "2"
        Me.Label31.Text = "Prezzo xx"
        'FullCtr61
        Me.FullCtr61.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr61.Location = New System.Drawing.Point(446, 267)
        Me.FullCtr61.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr61.Name = "FullCtr61"
        Me.FullCtr61.ReadOnly = True
        Me.FullCtr61.ShowTextValue = Nothing
        Me.FullCtr61.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr61.TabIndex = 524
        Me.FullCtr61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label30
        Me.Label30.AutoEllipsis = True
        Me.Label30.Location = New System.Drawing.Point(11, 271)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 13)
        Me.Label30.TabIndex = 21
        Me.Label30.Tag = "2"
        Me.Label30.Text = "Prezzo xx"
        'FullCtr62
        Me.FullCtr62.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr62.Location = New System.Drawing.Point(446, 288)
        Me.FullCtr62.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr62.Name = "FullCtr62"
        Me.FullCtr62.ReadOnly = True
        Me.FullCtr62.ShowTextValue = Nothing
        Me.FullCtr62.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr62.TabIndex = 523
        Me.FullCtr62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label29
        Me.Label29.AutoEllipsis = True
        Me.Label29.Location = New System.Drawing.Point(11, 292)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Tag = "2"
        Me.Label29.Text = "Prezzo xx"
        'FullCtr63
        Me.FullCtr63.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr63.Location = New System.Drawing.Point(446, 309)
        Me.FullCtr63.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr63.Name = "FullCtr63"
        Me.FullCtr63.ReadOnly = True
        Me.FullCtr63.ShowTextValue = Nothing
        Me.FullCtr63.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr63.TabIndex = 522
        Me.FullCtr63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label28
        Me.Label28.AutoEllipsis = True
        Me.Label28.Location = New System.Drawing.Point(11, 313)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 13)
        Me.Label28.TabIndex = 23
        Me.Label28.Tag = "2"
        Me.Label28.Text = "Prezzo xx"
        'FullCtr64
        Me.FullCtr64.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr64.Location = New System.Drawing.Point(446, 330)
        Me.FullCtr64.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr64.Name = "FullCtr64"
        Me.FullCtr64.ReadOnly = True
        Me.FullCtr64.ShowTextValue = Nothing
        Me.FullCtr64.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr64.TabIndex = 521
        Me.FullCtr64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label27
        Me.Label27.AutoEllipsis = True
        Me.Label27.Location = New System.Drawing.Point(11, 334)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 13)
        Me.Label27.TabIndex = 24
        Me.Label27.Tag = "2"
        Me.Label27.Text = "Prezzo xx"
        'FullCtr65
        Me.FullCtr65.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr65.Location = New System.Drawing.Point(446, 351)
        Me.FullCtr65.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr65.Name = "FullCtr65"
        Me.FullCtr65.ReadOnly = True
        Me.FullCtr65.ShowTextValue = Nothing
        Me.FullCtr65.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr65.TabIndex = 520
        Me.FullCtr65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label26
        Me.Label26.AutoEllipsis = True
        Me.Label26.Location = New System.Drawing.Point(11, 355)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 13)
        Me.Label26.TabIndex = 25
        Me.Label26.Tag = "2"
        Me.Label26.Text = "Prezzo xx"
        'FullCtr66
        Me.FullCtr66.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr66.Location = New System.Drawing.Point(446, 372)
        Me.FullCtr66.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr66.Name = "FullCtr66"
        Me.FullCtr66.ReadOnly = True
        Me.FullCtr66.ShowTextValue = Nothing
        Me.FullCtr66.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr66.TabIndex = 519
        Me.FullCtr66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label25
        Me.Label25.AutoEllipsis = True
        Me.Label25.Location = New System.Drawing.Point(11, 376)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Tag = "2"
        Me.Label25.Text = "Prezzo xx"
        'FullCtr67
        Me.FullCtr67.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr67.Location = New System.Drawing.Point(446, 393)
        Me.FullCtr67.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr67.Name = "FullCtr67"
        Me.FullCtr67.ReadOnly = True
        Me.FullCtr67.ShowTextValue = Nothing
        Me.FullCtr67.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr67.TabIndex = 518
        Me.FullCtr67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label24
        Me.Label24.AutoEllipsis = True
        Me.Label24.Location = New System.Drawing.Point(11, 397)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Tag = "2"
        Me.Label24.Text = "Prezzo xx"
        'FullCtr68
        Me.FullCtr68.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr68.Location = New System.Drawing.Point(446, 414)
        Me.FullCtr68.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr68.Name = "FullCtr68"
        Me.FullCtr68.ReadOnly = True
        Me.FullCtr68.ShowTextValue = Nothing
        Me.FullCtr68.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr68.TabIndex = 517
        Me.FullCtr68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label23
        Me.Label23.AutoEllipsis = True
        Me.Label23.Location = New System.Drawing.Point(11, 418)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 13)
        Me.Label23.TabIndex = 28
        Me.Label23.Tag = "2"
        Me.Label23.Text = "Prezzo xx"
        'FullCtr69
        Me.FullCtr69.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr69.Location = New System.Drawing.Point(446, 435)
        Me.FullCtr69.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr69.Name = "FullCtr69"
        Me.FullCtr69.ReadOnly = True
        Me.FullCtr69.ShowTextValue = Nothing
        Me.FullCtr69.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr69.TabIndex = 516
        Me.FullCtr69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FullCtr39
        Me.FullCtr39.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr39.Location = New System.Drawing.Point(273, 205)
        Me.FullCtr39.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr39.Name = "FullCtr39"
        Me.FullCtr39.ReadOnly = True
        Me.FullCtr39.ShowTextValue = Nothing
        Me.FullCtr39.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr39.TabIndex = 486
        Me.FullCtr39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label53
        Me.Label53.AutoEllipsis = True
        Me.Label53.Location = New System.Drawing.Point(354, 188)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 13)
        Me.Label53.TabIndex = 58
        Me.Label53.Tag = "2"
        Me.Label53.Text = "Prezzo xx"
        'FullCtr38
        Me.FullCtr38.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr38.Location = New System.Drawing.Point(273, 184)
        Me.FullCtr38.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr38.Name = "FullCtr38"
        Me.FullCtr38.ReadOnly = True
        Me.FullCtr38.ShowTextValue = Nothing
        Me.FullCtr38.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr38.TabIndex = 487
        Me.FullCtr38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label54
        Me.Label54.AutoEllipsis = True
        Me.Label54.Location = New System.Drawing.Point(354, 167)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(90, 13)
        Me.Label54.TabIndex = 57
        Me.Label54.Tag = "2"
        Me.Label54.Text = "Prezzo xx"
        'FullCtr37
        Me.FullCtr37.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr37.Location = New System.Drawing.Point(273, 163)
        Me.FullCtr37.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr37.Name = "FullCtr37"
        Me.FullCtr37.ReadOnly = True
        Me.FullCtr37.ShowTextValue = Nothing
        Me.FullCtr37.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr37.TabIndex = 488
        Me.FullCtr37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label55
        Me.Label55.AutoEllipsis = True
        Me.Label55.Location = New System.Drawing.Point(354, 146)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 13)
        Me.Label55.TabIndex = 56
        Me.Label55.Tag = "2"
        Me.Label55.Text = "Prezzo xx"
        'FullCtr36
        Me.FullCtr36.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr36.Location = New System.Drawing.Point(273, 142)
        Me.FullCtr36.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr36.Name = "FullCtr36"
        Me.FullCtr36.ReadOnly = True
        Me.FullCtr36.ShowTextValue = Nothing
        Me.FullCtr36.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr36.TabIndex = 489
        Me.FullCtr36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label56
        Me.Label56.AutoEllipsis = True
        Me.Label56.Location = New System.Drawing.Point(354, 125)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(90, 13)
        Me.Label56.TabIndex = 55
        Me.Label56.Tag = "2"
        Me.Label56.Text = "Prezzo xx"
        'FullCtr35
        Me.FullCtr35.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr35.Location = New System.Drawing.Point(273, 121)
        Me.FullCtr35.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr35.Name = "FullCtr35"
        Me.FullCtr35.ReadOnly = True
        Me.FullCtr35.ShowTextValue = Nothing
        Me.FullCtr35.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr35.TabIndex = 490
        Me.FullCtr35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label57
        Me.Label57.AutoEllipsis = True
        Me.Label57.Location = New System.Drawing.Point(354, 104)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(90, 13)
        Me.Label57.TabIndex = 54
        Me.Label57.Tag = "2"
        Me.Label57.Text = "Prezzo xx"
        'FullCtr34
        Me.FullCtr34.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr34.Location = New System.Drawing.Point(273, 100)
        Me.FullCtr34.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr34.Name = "FullCtr34"
        Me.FullCtr34.ReadOnly = True
        Me.FullCtr34.ShowTextValue = Nothing
        Me.FullCtr34.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr34.TabIndex = 491
        Me.FullCtr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label58
        Me.Label58.AutoEllipsis = True
        Me.Label58.Location = New System.Drawing.Point(354, 83)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 13)
        Me.Label58.TabIndex = 53
        Me.Label58.Tag = "2"
        Me.Label58.Text = "Prezzo xx"
        'FullCtr33
        Me.FullCtr33.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr33.Location = New System.Drawing.Point(273, 79)
        Me.FullCtr33.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr33.Name = "FullCtr33"
        Me.FullCtr33.ReadOnly = True
        Me.FullCtr33.ShowTextValue = Nothing
        Me.FullCtr33.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr33.TabIndex = 492
        Me.FullCtr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label59
        Me.Label59.AutoEllipsis = True
        Me.Label59.Location = New System.Drawing.Point(354, 62)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 13)
        Me.Label59.TabIndex = 52
        Me.Label59.Tag = "2"
        Me.Label59.Text = "Prezzo xx"
        'FullCtr32
        Me.FullCtr32.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr32.Location = New System.Drawing.Point(273, 58)
        Me.FullCtr32.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr32.Name = "FullCtr32"
        Me.FullCtr32.ReadOnly = True
        Me.FullCtr32.ShowTextValue = Nothing
        Me.FullCtr32.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr32.TabIndex = 493
        Me.FullCtr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label60
        Me.Label60.AutoEllipsis = True
        Me.Label60.Location = New System.Drawing.Point(354, 41)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 13)
        Me.Label60.TabIndex = 51
        Me.Label60.Tag = "2"
        Me.Label60.Text = "Prezzo xx"
        'FullCtr31
        Me.FullCtr31.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr31.Location = New System.Drawing.Point(273, 37)
        Me.FullCtr31.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr31.Name = "FullCtr31"
        Me.FullCtr31.ReadOnly = True
        Me.FullCtr31.ShowTextValue = Nothing
        Me.FullCtr31.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr31.TabIndex = 494
        Me.FullCtr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label61
        Me.Label61.AutoEllipsis = True
        Me.Label61.Location = New System.Drawing.Point(354, 20)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(90, 13)
        Me.Label61.TabIndex = 50
        Me.Label61.Tag = "2"
        Me.Label61.Text = "Prezzo xx"
        'FullCtr30
        Me.FullCtr30.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr30.Location = New System.Drawing.Point(273, 16)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ReadOnly = True
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr30.TabIndex = 495
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label62
        Me.Label62.AutoEllipsis = True
        Me.Label62.Location = New System.Drawing.Point(354, 209)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(90, 13)
        Me.Label62.TabIndex = 59
        Me.Label62.Tag = "2"
        Me.Label62.Text = "Prezzo xx"
        'Label42
        Me.Label42.AutoEllipsis = True
        Me.Label42.Location = New System.Drawing.Point(181, 209)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 13)
        Me.Label42.TabIndex = 39
        Me.Label42.Tag = "2"
        Me.Label42.Text = "Prezzo xx"
        'FullCtr50
        Me.FullCtr50.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr50.Location = New System.Drawing.Point(446, 16)
        Me.FullCtr50.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr50.Name = "FullCtr50"
        Me.FullCtr50.ReadOnly = True
        Me.FullCtr50.ShowTextValue = Nothing
        Me.FullCtr50.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr50.TabIndex = 515
        Me.FullCtr50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label41
        Me.Label41.AutoEllipsis = True
        Me.Label41.Location = New System.Drawing.Point(181, 20)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(90, 13)
        Me.Label41.TabIndex = 30
        Me.Label41.Tag = "2"
        Me.Label41.Text = "Prezzo xx"
        'FullCtr51
        Me.FullCtr51.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr51.Location = New System.Drawing.Point(446, 37)
        Me.FullCtr51.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr51.Name = "FullCtr51"
        Me.FullCtr51.ReadOnly = True
        Me.FullCtr51.ShowTextValue = Nothing
        Me.FullCtr51.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr51.TabIndex = 514
        Me.FullCtr51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label40
        Me.Label40.AutoEllipsis = True
        Me.Label40.Location = New System.Drawing.Point(181, 41)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 13)
        Me.Label40.TabIndex = 31
        Me.Label40.Tag = "2"
        Me.Label40.Text = "Prezzo xx"
        'FullCtr52
        Me.FullCtr52.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr52.Location = New System.Drawing.Point(446, 58)
        Me.FullCtr52.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr52.Name = "FullCtr52"
        Me.FullCtr52.ReadOnly = True
        Me.FullCtr52.ShowTextValue = Nothing
        Me.FullCtr52.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr52.TabIndex = 513
        Me.FullCtr52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label39
        Me.Label39.AutoEllipsis = True
        Me.Label39.Location = New System.Drawing.Point(181, 62)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 13)
        Me.Label39.TabIndex = 32
        Me.Label39.Tag = "2"
        Me.Label39.Text = "Prezzo xx"
        'FullCtr53
        Me.FullCtr53.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr53.Location = New System.Drawing.Point(446, 79)
        Me.FullCtr53.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr53.Name = "FullCtr53"
        Me.FullCtr53.ReadOnly = True
        Me.FullCtr53.ShowTextValue = Nothing
        Me.FullCtr53.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr53.TabIndex = 512
        Me.FullCtr53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label38
        Me.Label38.AutoEllipsis = True
        Me.Label38.Location = New System.Drawing.Point(181, 83)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 13)
        Me.Label38.TabIndex = 33
        Me.Label38.Tag = "2"
        Me.Label38.Text = "Prezzo xx"
        'FullCtr54
        Me.FullCtr54.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr54.Location = New System.Drawing.Point(446, 100)
        Me.FullCtr54.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr54.Name = "FullCtr54"
        Me.FullCtr54.ReadOnly = True
        Me.FullCtr54.ShowTextValue = Nothing
        Me.FullCtr54.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr54.TabIndex = 511
        Me.FullCtr54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label37
        Me.Label37.AutoEllipsis = True
        Me.Label37.Location = New System.Drawing.Point(181, 104)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 13)
        Me.Label37.TabIndex = 34
        Me.Label37.Tag = "2"
        Me.Label37.Text = "Prezzo xx"
        'FullCtr55
        Me.FullCtr55.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr55.Location = New System.Drawing.Point(446, 121)
        Me.FullCtr55.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr55.Name = "FullCtr55"
        Me.FullCtr55.ReadOnly = True
        Me.FullCtr55.ShowTextValue = Nothing
        Me.FullCtr55.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr55.TabIndex = 510
        Me.FullCtr55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label36
        Me.Label36.AutoEllipsis = True
        Me.Label36.Location = New System.Drawing.Point(181, 125)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(90, 13)
        Me.Label36.TabIndex = 35
        Me.Label36.Tag = "2"
        Me.Label36.Text = "Prezzo xx"
        'FullCtr56
        Me.FullCtr56.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr56.Location = New System.Drawing.Point(446, 142)
        Me.FullCtr56.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr56.Name = "FullCtr56"
        Me.FullCtr56.ReadOnly = True
        Me.FullCtr56.ShowTextValue = Nothing
        Me.FullCtr56.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr56.TabIndex = 509
        Me.FullCtr56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label35
        Me.Label35.AutoEllipsis = True
        Me.Label35.Location = New System.Drawing.Point(181, 146)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Tag = "2"
        Me.Label35.Text = "Prezzo xx"
        'FullCtr57
        Me.FullCtr57.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr57.Location = New System.Drawing.Point(446, 163)
        Me.FullCtr57.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr57.Name = "FullCtr57"
        Me.FullCtr57.ReadOnly = True
        Me.FullCtr57.ShowTextValue = Nothing
        Me.FullCtr57.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr57.TabIndex = 508
        Me.FullCtr57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label34
        Me.Label34.AutoEllipsis = True
        Me.Label34.Location = New System.Drawing.Point(181, 167)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 13)
        Me.Label34.TabIndex = 37
        Me.Label34.Tag = "2"
        Me.Label34.Text = "Prezzo xx"
        'FullCtr58
        Me.FullCtr58.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr58.Location = New System.Drawing.Point(446, 184)
        Me.FullCtr58.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr58.Name = "FullCtr58"
        Me.FullCtr58.ReadOnly = True
        Me.FullCtr58.ShowTextValue = Nothing
        Me.FullCtr58.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr58.TabIndex = 507
        Me.FullCtr58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label33
        Me.Label33.AutoEllipsis = True
        Me.Label33.Location = New System.Drawing.Point(181, 188)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Tag = "2"
        Me.Label33.Text = "Prezzo xx"
        'FullCtr59
        Me.FullCtr59.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr59.Location = New System.Drawing.Point(446, 205)
        Me.FullCtr59.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr59.Name = "FullCtr59"
        Me.FullCtr59.ReadOnly = True
        Me.FullCtr59.ShowTextValue = Nothing
        Me.FullCtr59.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr59.TabIndex = 506
        Me.FullCtr59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FullCtr49
        Me.FullCtr49.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr49.Location = New System.Drawing.Point(273, 435)
        Me.FullCtr49.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr49.Name = "FullCtr49"
        Me.FullCtr49.ReadOnly = True
        Me.FullCtr49.ShowTextValue = Nothing
        Me.FullCtr49.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr49.TabIndex = 496
        Me.FullCtr49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label43
        Me.Label43.AutoEllipsis = True
        Me.Label43.Location = New System.Drawing.Point(181, 418)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(90, 13)
        Me.Label43.TabIndex = 48
        Me.Label43.Tag = "2"
        Me.Label43.Text = "Prezzo xx"
        'FullCtr48
        Me.FullCtr48.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr48.Location = New System.Drawing.Point(273, 414)
        Me.FullCtr48.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr48.Name = "FullCtr48"
        Me.FullCtr48.ReadOnly = True
        Me.FullCtr48.ShowTextValue = Nothing
        Me.FullCtr48.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr48.TabIndex = 497
        Me.FullCtr48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label44
        Me.Label44.AutoEllipsis = True
        Me.Label44.Location = New System.Drawing.Point(181, 397)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 13)
        Me.Label44.TabIndex = 47
        Me.Label44.Tag = "2"
        Me.Label44.Text = "Prezzo xx"
        'FullCtr47
        Me.FullCtr47.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr47.Location = New System.Drawing.Point(273, 393)
        Me.FullCtr47.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr47.Name = "FullCtr47"
        Me.FullCtr47.ReadOnly = True
        Me.FullCtr47.ShowTextValue = Nothing
        Me.FullCtr47.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr47.TabIndex = 498
        Me.FullCtr47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label45
        Me.Label45.AutoEllipsis = True
        Me.Label45.Location = New System.Drawing.Point(181, 376)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(90, 13)
        Me.Label45.TabIndex = 46
        Me.Label45.Tag = "2"
        Me.Label45.Text = "Prezzo xx"
        'FullCtr46
        Me.FullCtr46.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr46.Location = New System.Drawing.Point(273, 372)
        Me.FullCtr46.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr46.Name = "FullCtr46"
        Me.FullCtr46.ReadOnly = True
        Me.FullCtr46.ShowTextValue = Nothing
        Me.FullCtr46.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr46.TabIndex = 499
        Me.FullCtr46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label46
        Me.Label46.AutoEllipsis = True
        Me.Label46.Location = New System.Drawing.Point(181, 355)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(90, 13)
        Me.Label46.TabIndex = 45
        Me.Label46.Tag = "2"
        Me.Label46.Text = "Prezzo xx"
        'FullCtr45
        Me.FullCtr45.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr45.Location = New System.Drawing.Point(273, 351)
        Me.FullCtr45.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr45.Name = "FullCtr45"
        Me.FullCtr45.ReadOnly = True
        Me.FullCtr45.ShowTextValue = Nothing
        Me.FullCtr45.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr45.TabIndex = 500
        Me.FullCtr45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label47
        Me.Label47.AutoEllipsis = True
        Me.Label47.Location = New System.Drawing.Point(181, 334)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 13)
        Me.Label47.TabIndex = 44
        Me.Label47.Tag = "2"
        Me.Label47.Text = "Prezzo xx"
        'FullCtr44
        Me.FullCtr44.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr44.Location = New System.Drawing.Point(273, 330)
        Me.FullCtr44.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr44.Name = "FullCtr44"
        Me.FullCtr44.ReadOnly = True
        Me.FullCtr44.ShowTextValue = Nothing
        Me.FullCtr44.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr44.TabIndex = 501
        Me.FullCtr44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label48
        Me.Label48.AutoEllipsis = True
        Me.Label48.Location = New System.Drawing.Point(181, 313)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(90, 13)
        Me.Label48.TabIndex = 43
        Me.Label48.Tag = "2"
        Me.Label48.Text = "Prezzo xx"
        'FullCtr43
        Me.FullCtr43.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr43.Location = New System.Drawing.Point(273, 309)
        Me.FullCtr43.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr43.Name = "FullCtr43"
        Me.FullCtr43.ReadOnly = True
        Me.FullCtr43.ShowTextValue = Nothing
        Me.FullCtr43.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr43.TabIndex = 502
        Me.FullCtr43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label49
        Me.Label49.AutoEllipsis = True
        Me.Label49.Location = New System.Drawing.Point(181, 292)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 13)
        Me.Label49.TabIndex = 42
        Me.Label49.Tag = "2"
        Me.Label49.Text = "Prezzo xx"
        'FullCtr42
        Me.FullCtr42.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr42.Location = New System.Drawing.Point(273, 288)
        Me.FullCtr42.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr42.Name = "FullCtr42"
        Me.FullCtr42.ReadOnly = True
        Me.FullCtr42.ShowTextValue = Nothing
        Me.FullCtr42.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr42.TabIndex = 503
        Me.FullCtr42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label50
        Me.Label50.AutoEllipsis = True
        Me.Label50.Location = New System.Drawing.Point(181, 271)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 13)
        Me.Label50.TabIndex = 41
        Me.Label50.Tag = "2"
        Me.Label50.Text = "Prezzo xx"
        'FullCtr41
        Me.FullCtr41.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr41.Location = New System.Drawing.Point(273, 267)
        Me.FullCtr41.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr41.Name = "FullCtr41"
        Me.FullCtr41.ReadOnly = True
        Me.FullCtr41.ShowTextValue = Nothing
        Me.FullCtr41.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr41.TabIndex = 504
        Me.FullCtr41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label51
        Me.Label51.AutoEllipsis = True
        Me.Label51.Location = New System.Drawing.Point(181, 250)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(90, 13)
        Me.Label51.TabIndex = 40
        Me.Label51.Tag = "2"
        Me.Label51.Text = "Prezzo xx"
        'FullCtr40
        Me.FullCtr40.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr40.Location = New System.Drawing.Point(273, 246)
        Me.FullCtr40.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr40.Name = "FullCtr40"
        Me.FullCtr40.ReadOnly = True
        Me.FullCtr40.ShowTextValue = Nothing
        Me.FullCtr40.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr40.TabIndex = 505
        Me.FullCtr40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label52
        Me.Label52.AutoEllipsis = True
        Me.Label52.Location = New System.Drawing.Point(181, 439)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 13)
        Me.Label52.TabIndex = 49
        Me.Label52.Tag = "2"
        Me.Label52.Text = "Prezzo xx"
        'FrmAssPSFB
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(706, 476)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmAssPSFB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "FrmAssPSFB"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
