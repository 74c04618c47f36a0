Namespace AIS
Partial Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlLagerbestand))
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.menLayoutReset = New System.Windows.Forms.ToolStripMenuItem
        Me.menExcel = New System.Windows.Forms.ToolStripMenuItem
        Me.LL = New combit.Reporting.ListLabel(Me.components)
        Me.dgBestand = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.dgContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem
        Me.C1Tooltip = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.cbxDesign = New System.Windows.Forms.CheckBox
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu
        Me.RibbonBottomToolBar1 = New C1.Win.C1Ribbon.RibbonBottomToolBar
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar
        Me.btnDrucken = New C1.Win.C1Ribbon.RibbonButton
        Me.btnFilterReset = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat
        Me.tabAllgemein = New C1.Win.C1Ribbon.RibbonTab
        Me.grpView = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnViewListe = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnViewTabBild = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnViewBild = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpDirekt = New C1.Win.C1Ribbon.RibbonGroup
        Me.txtART = New C1.Win.C1Ribbon.RibbonNumericBox
        Me.cbxNAM = New C1.Win.C1Ribbon.RibbonComboBox
        Me.txtSeite = New C1.Win.C1Ribbon.RibbonNumericBox
        Me.grpSAI = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnSaiNOS = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSaiPreview = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSaiMain = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpPBR = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnSM = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnWB = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSF = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOP = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnPBR_leer = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpPGR = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnBikini = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnTankini = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnHerren = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator3 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnBadeanzug = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnStrand = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnMixMatch = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpLIT = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnLITsofort = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnLIT7 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnLIT14 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpCOL = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnColBlack = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColYellow = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColGreen = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColWhite = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColBrown = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColTurquoise = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColBlue = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColRed = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnColMulti = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpSIZ = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnSiz34 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz42 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz50 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz36 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz44 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz52 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz38 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz46 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz54 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz40 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz48 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz56 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator81 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnSizS = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSizL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSizXXL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSizM = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSizXL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz3XL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator8 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnSiz4 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz5 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz6 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz7 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz8 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz9 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz10 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz11 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSiz12 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpCUP = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnCupA = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupD = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupG = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupB = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupE = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupH = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupC = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupF = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCupLeer = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpSpezial = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnWEI = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnBEA = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCorsage12 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator1 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnNOS = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnFLY = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnUNI = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator2 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnCUL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnCAB = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnMAS = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpQualitaet = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnQuaLycra = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnQuaXtraLife = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnQuaElastan = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator1211 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnQuaGreenbay = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnQuaRevolutional = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnQuaChlorresistent = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator121 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnQuaSensitive = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnQuaViskose = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnQuaBaumwolle = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.tabMerkmale = New C1.Win.C1Ribbon.RibbonTab
        Me.grpOptik = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnOPT_Titel = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Uni = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Bunt = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator5 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnOPT_SW = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Streifen = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Tupfen = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator6 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnOPT_Karo = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Blumen = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Allover = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator7 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnOPT_Animal = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Maritim = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnOPT_Paisley = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpSchnitt = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnBAN = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnBLA = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSOE = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator4 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnPUP = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnTRI = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnWEN = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpSCL = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnSCLohne = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSCLmit = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnHSC = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpBuegel = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnBUEohne = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnBUEmit = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnIBU = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpStuetze = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnHST = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnSTU = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpTraeger = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnTWA = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnTRV = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonSeparator9 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.btnTAB = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnTAU = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpHose = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnHTP = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnHUE = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnTSL = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpHoehe = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnHBUschmal = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnHBUnormal = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnHBUbreit = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.grpRuecken = New C1.Win.C1Ribbon.RibbonGroup
        Me.btnHRU = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnTRU = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.btnKRU = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.tabKunde = New C1.Win.C1Ribbon.RibbonTab
        Me.grpKunde = New C1.Win.C1Ribbon.RibbonGroup
        Me.cbxKunde = New C1.Win.C1Ribbon.RibbonComboBox
        Me.RibbonTopToolBar1 = New C1.Win.C1Ribbon.RibbonTopToolBar
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.RibbonToggleButton92 = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.C1SplitContainer1 = New C1.Win.C1SplitContainer.C1SplitContainer
        Me.C1PanelBild = New C1.Win.C1SplitContainer.C1SplitterPanel
        Me.lvwBilder = New System.Windows.Forms.ListView
        Me.C1PanelListe = New C1.Win.C1SplitContainer.C1SplitterPanel
        Me.imlBilder = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.dgBestand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgContextMenuStrip.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1SplitContainer1.SuspendLayout()
        Me.C1PanelBild.SuspendLayout()
        Me.C1PanelListe.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'menLayoutReset
        '
        Me.menLayoutReset.Name = "menLayoutReset"
        Me.menLayoutReset.Size = New System.Drawing.Size(244, 22)
        Me.menLayoutReset.Text = "Wiederherstellen original Layout"
        '
        'menExcel
        '
        Me.menExcel.Name = "menExcel"
        Me.menExcel.Size = New System.Drawing.Size(244, 22)
        Me.menExcel.Text = "Kopieren in Excel"
        '
        'LL
        '
        Me.LL.AutoPrinterSettingsStream = Nothing
        Me.LL.AutoProjectStream = Nothing
        Me.LL.CompressStorage = True
        Me.LL.DataBindingMode = CType(3, combit.Reporting.DataBindingMode)
        Me.LL.DrilldownAvailable = True
        Me.LL.EMFResolution = 100
        Me.LL.FileRepository = Nothing
        Me.LL.GenericMaximumRecordCount = -1
        Me.LL.LockNextChar = 8288
        Me.LL.MaxRTFVersion = 65280
        Me.LL.PhantomSpace = 8203
        Me.LL.PreviewControl = Nothing
        Me.LL.Printerless = False
        Me.LL.Unit = CType(5, combit.Reporting.LlUnits)
        Me.LL.UseHardwareCopiesForLabels = False
        Me.LL.UseTableSchemaForDesignMode = False
        '
        'dgBestand
        '
        Me.dgBestand.AllowColSelect = False
        Me.dgBestand.AllowUpdate = False
        Me.dgBestand.CaptionHeight = 17
        Me.dgBestand.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.dgBestand.ContextMenuStrip = Me.dgContextMenuStrip
        Me.dgBestand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBestand.GroupByAreaVisible = False
        Me.dgBestand.GroupByCaption = "Ziehen Sie eine Spaltenüberschrift hier ins Feld um zu diese zu gruppieren"
        Me.dgBestand.Images.Add(CType(resources.GetObject("dgBestand.Images"), System.Drawing.Image))
        Me.dgBestand.Location = New System.Drawing.Point(0, 0)
        Me.dgBestand.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.NoMarquee
        Me.dgBestand.Name = "dgBestand"
        Me.dgBestand.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgBestand.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgBestand.PreviewInfo.ZoomFactor = 75
        Me.dgBestand.PrintInfo.MeasurementDevice = CType(1, C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum)
        Me.dgBestand.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgBestand.RecordSelectorWidth = 8
        Me.dgBestand.RowHeight = 19
        Me.dgBestand.Size = New System.Drawing.Size(941, 668)
        Me.dgBestand.TabIndex = 51
        Me.dgBestand.Text = "dgBestand"
        Me.dgBestand.UseCompatibleTextRendering = False
        Me.dgBestand.VisualStyle = CType(5, C1.Win.C1TrueDBGrid.VisualStyle)
        Me.dgBestand.PropBag = resources.GetString("dgBestand.PropBag")
        '
        'dgContextMenuStrip
        '
        Me.dgContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menKopieren, Me.menExcel, Me.ToolStripSeparator1, Me.menLayoutReset})
        Me.dgContextMenuStrip.Name = "dgContextMenuStrip"
        Me.dgContextMenuStrip.Size = New System.Drawing.Size(245, 76)
        '
        'menKopieren
        '
        Me.menKopieren.Name = "menKopieren"
        Me.menKopieren.Size = New System.Drawing.Size(244, 22)
        Me.menKopieren.Text = "Kopieren in Zwischenablage"
        '
        'C1Tooltip
        '
        Me.C1Tooltip.AutoPopDelay = 10000
        Me.C1Tooltip.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1Tooltip.IsBalloon = True
        Me.C1Tooltip.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'cbxDesign
        '
        Me.cbxDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxDesign.AutoSize = True
        Me.cbxDesign.BackColor = System.Drawing.Color.Transparent
        Me.cbxDesign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxDesign.Location = New System.Drawing.Point(1112, 6)
        Me.cbxDesign.Name = "cbxDesign"
        Me.cbxDesign.Size = New System.Drawing.Size(12, 11)
        Me.cbxDesign.TabIndex = 54
        Me.cbxDesign.UseVisualStyleBackColor = False
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.BottomToolBarHolder = Me.RibbonBottomToolBar1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1366, 132)
        Me.C1Ribbon1.Tabs.Add(Me.tabAllgemein)
        Me.C1Ribbon1.Tabs.Add(Me.tabMerkmale)
        Me.C1Ribbon1.Tabs.Add(Me.tabKunde)
        Me.C1Ribbon1.TopToolBarHolder = Me.RibbonTopToolBar1
        Me.C1Ribbon1.VisualStyle = CType(5, C1.Win.C1Ribbon.VisualStyle)
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.SmallImage = CType(resources.GetObject("RibbonApplicationMenu1.SmallImage"), System.Drawing.Image)
        Me.RibbonApplicationMenu1.Visible = False
        Me.RibbonApplicationMenu1.Win7Look = True
        '
        'RibbonBottomToolBar1
        '
        Me.RibbonBottomToolBar1.Name = "RibbonBottomToolBar1"
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Items.Add(Me.btnDrucken)
        Me.RibbonConfigToolBar1.Items.Add(Me.btnFilterReset)
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'btnDrucken
        '
        Me.btnDrucken.Name = "btnDrucken"
        Me.btnDrucken.SmallImage = CType(resources.GetObject("btnDrucken.SmallImage"), System.Drawing.Image)
        Me.btnDrucken.Text = "Überhangliste"
        '
        'btnFilterReset
        '
        Me.btnFilterReset.Name = "btnFilterReset"
        Me.btnFilterReset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.btnFilterReset.SmallImage = CType(resources.GetObject("btnFilterReset.SmallImage"), System.Drawing.Image)
        Me.btnFilterReset.Text = "Filter zurücksetzen"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        '
        'tabAllgemein
        '
        Me.tabAllgemein.Groups.Add(Me.grpView)
        Me.tabAllgemein.Groups.Add(Me.grpDirekt)
        Me.tabAllgemein.Groups.Add(Me.grpSAI)
        Me.tabAllgemein.Groups.Add(Me.grpPBR)
        Me.tabAllgemein.Groups.Add(Me.grpPGR)
        Me.tabAllgemein.Groups.Add(Me.grpLIT)
        Me.tabAllgemein.Groups.Add(Me.grpCOL)
        Me.tabAllgemein.Groups.Add(Me.grpSIZ)
        Me.tabAllgemein.Groups.Add(Me.grpCUP)
        Me.tabAllgemein.Groups.Add(Me.grpSpezial)
        Me.tabAllgemein.Groups.Add(Me.grpQualitaet)
        Me.tabAllgemein.Name = "tabAllgemein"
        Me.tabAllgemein.Text = "Allgemein"
        '
        'grpView
        '
        Me.grpView.Items.Add(Me.btnViewListe)
        Me.grpView.Items.Add(Me.btnViewTabBild)
        Me.grpView.Items.Add(Me.btnViewBild)
        Me.grpView.Name = "grpView"
        '
        'btnViewListe
        '
        Me.btnViewListe.Name = "btnViewListe"
        Me.btnViewListe.Pressed = True
        Me.btnViewListe.SmallImage = CType(resources.GetObject("btnViewListe.SmallImage"), System.Drawing.Image)
        Me.btnViewListe.ToggleGroupName = "grpView"
        Me.btnViewListe.ToolTip = "Listen Ansicht"
        '
        'btnViewTabBild
        '
        Me.btnViewTabBild.Name = "btnViewTabBild"
        Me.btnViewTabBild.SmallImage = CType(resources.GetObject("btnViewTabBild.SmallImage"), System.Drawing.Image)
        Me.btnViewTabBild.ToggleGroupName = "grpView"
        Me.btnViewTabBild.ToolTip = "Bild + Listen Ansicht"
        '
        'btnViewBild
        '
        Me.btnViewBild.Name = "btnViewBild"
        Me.btnViewBild.SmallImage = CType(resources.GetObject("btnViewBild.SmallImage"), System.Drawing.Image)
        Me.btnViewBild.ToggleGroupName = "grpView"
        Me.btnViewBild.ToolTip = "Bild Ansicht"
        '
        'grpDirekt
        '
        Me.grpDirekt.HasLauncherButton = True
        Me.grpDirekt.Items.Add(Me.txtART)
        Me.grpDirekt.Items.Add(Me.cbxNAM)
        Me.grpDirekt.Items.Add(Me.txtSeite)
        Me.grpDirekt.Name = "grpDirekt"
        Me.grpDirekt.Text = "Direktsuche"
        '
        'txtART
        '
        Me.txtART.Format = "#####"
        Me.txtART.Label = "Artikel"
        Me.txtART.LabelWidth = 38
        Me.txtART.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtART.Name = "txtART"
        Me.txtART.TextAreaWidth = 70
        '
        'cbxNAM
        '
        Me.cbxNAM.Label = "Name"
        Me.cbxNAM.LabelWidth = 38
        Me.cbxNAM.Name = "cbxNAM"
        Me.cbxNAM.TextAreaWidth = 75
        '
        'txtSeite
        '
        Me.txtSeite.Format = "###"
        Me.txtSeite.Label = "Seite  "
        Me.txtSeite.LabelWidth = 38
        Me.txtSeite.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSeite.Name = "txtSeite"
        Me.txtSeite.TextAreaWidth = 70
        '
        'grpSAI
        '
        Me.grpSAI.HasLauncherButton = True
        Me.grpSAI.Items.Add(Me.btnSaiNOS)
        Me.grpSAI.Items.Add(Me.btnSaiPreview)
        Me.grpSAI.Items.Add(Me.btnSaiMain)
        Me.grpSAI.Name = "grpSAI"
        Me.grpSAI.Text = "Saison"
        '
        'btnSaiNOS
        '
        Me.btnSaiNOS.Name = "btnSaiNOS"
        Me.btnSaiNOS.Text = "   NOS  "
        Me.btnSaiNOS.ToggleGroupName = "grpSAI"
        '
        'btnSaiPreview
        '
        Me.btnSaiPreview.Name = "btnSaiPreview"
        Me.btnSaiPreview.Text = "Preview"
        Me.btnSaiPreview.ToggleGroupName = "grpSAI"
        '
        'btnSaiMain
        '
        Me.btnSaiMain.Name = "btnSaiMain"
        Me.btnSaiMain.Text = "   Main"
        Me.btnSaiMain.ToggleGroupName = "grpSAI"
        '
        'grpPBR
        '
        Me.grpPBR.HasLauncherButton = True
        Me.grpPBR.Items.Add(Me.btnSM)
        Me.grpPBR.Items.Add(Me.btnOL)
        Me.grpPBR.Items.Add(Me.btnWB)
        Me.grpPBR.Items.Add(Me.btnSF)
        Me.grpPBR.Items.Add(Me.btnOP)
        Me.grpPBR.Items.Add(Me.btnPBR_leer)
        Me.grpPBR.Name = "grpPBR"
        Me.grpPBR.Text = "Marke"
        '
        'btnSM
        '
        Me.btnSM.Name = "btnSM"
        Me.btnSM.Tag = ""
        Me.btnSM.Text = "Sunmarin"
        '
        'btnOL
        '
        Me.btnOL.Name = "btnOL"
        Me.btnOL.Tag = ""
        Me.btnOL.Text = "Olympia"
        '
        'btnWB
        '
        Me.btnWB.Name = "btnWB"
        Me.btnWB.Tag = ""
        Me.btnWB.Text = "Wavebreaker"
        '
        'btnSF
        '
        Me.btnSF.Name = "btnSF"
        Me.btnSF.Tag = ""
        Me.btnSF.Text = "Sunflair"
        '
        'btnOP
        '
        Me.btnOP.Name = "btnOP"
        Me.btnOP.Tag = ""
        Me.btnOP.Text = "Opera"
        '
        'btnPBR_leer
        '
        Me.btnPBR_leer.Enabled = False
        Me.btnPBR_leer.Name = "btnPBR_leer"
        Me.btnPBR_leer.Tag = ""
        Me.btnPBR_leer.ToggleGroupName = "grpSAI"
        '
        'grpPGR
        '
        Me.grpPGR.HasLauncherButton = True
        Me.grpPGR.Items.Add(Me.btnBikini)
        Me.grpPGR.Items.Add(Me.btnTankini)
        Me.grpPGR.Items.Add(Me.btnHerren)
        Me.grpPGR.Items.Add(Me.RibbonSeparator3)
        Me.grpPGR.Items.Add(Me.btnBadeanzug)
        Me.grpPGR.Items.Add(Me.btnStrand)
        Me.grpPGR.Items.Add(Me.btnMixMatch)
        Me.grpPGR.Name = "grpPGR"
        Me.grpPGR.Text = "Gruppe"
        '
        'btnBikini
        '
        Me.btnBikini.Name = "btnBikini"
        Me.btnBikini.Text = "Bikini"
        '
        'btnTankini
        '
        Me.btnTankini.Name = "btnTankini"
        Me.btnTankini.Text = "Tankini"
        '
        'btnHerren
        '
        Me.btnHerren.Name = "btnHerren"
        Me.btnHerren.Text = "Herren"
        '
        'RibbonSeparator3
        '
        Me.RibbonSeparator3.Name = "RibbonSeparator3"
        '
        'btnBadeanzug
        '
        Me.btnBadeanzug.Name = "btnBadeanzug"
        Me.btnBadeanzug.Text = "Badeanzug"
        '
        'btnStrand
        '
        Me.btnStrand.Name = "btnStrand"
        Me.btnStrand.Text = "Strand"
        '
        'btnMixMatch
        '
        Me.btnMixMatch.Name = "btnMixMatch"
        Me.btnMixMatch.Text = "Mix&Match"
        '
        'grpLIT
        '
        Me.grpLIT.HasLauncherButton = True
        Me.grpLIT.Items.Add(Me.btnLITsofort)
        Me.grpLIT.Items.Add(Me.btnLIT7)
        Me.grpLIT.Items.Add(Me.btnLIT14)
        Me.grpLIT.Name = "grpLIT"
        Me.grpLIT.Text = "Lieferung"
        '
        'btnLITsofort
        '
        Me.btnLITsofort.Name = "btnLITsofort"
        Me.btnLITsofort.Tag = "ABFREIEMNG>0"
        Me.btnLITsofort.Text = "Sofort"
        Me.btnLITsofort.ToggleGroupName = "grpLIT"
        '
        'btnLIT7
        '
        Me.btnLIT7.Name = "btnLIT7"
        Me.btnLIT7.Text = "7 Tage"
        Me.btnLIT7.ToggleGroupName = "grpLIT"
        '
        'btnLIT14
        '
        Me.btnLIT14.Name = "btnLIT14"
        Me.btnLIT14.Text = "14 Tage"
        Me.btnLIT14.ToggleGroupName = "grpLIT"
        '
        'grpCOL
        '
        Me.grpCOL.HasLauncherButton = True
        Me.grpCOL.Items.Add(Me.btnColBlack)
        Me.grpCOL.Items.Add(Me.btnColYellow)
        Me.grpCOL.Items.Add(Me.btnColGreen)
        Me.grpCOL.Items.Add(Me.btnColWhite)
        Me.grpCOL.Items.Add(Me.btnColBrown)
        Me.grpCOL.Items.Add(Me.btnColTurquoise)
        Me.grpCOL.Items.Add(Me.btnColBlue)
        Me.grpCOL.Items.Add(Me.btnColRed)
        Me.grpCOL.Items.Add(Me.btnColMulti)
        Me.grpCOL.Name = "grpCOL"
        Me.grpCOL.Text = "Farbe"
        '
        'btnColBlack
        '
        Me.btnColBlack.Name = "btnColBlack"
        Me.btnColBlack.SmallImage = My.Resources.Resources.btnBlack
        Me.btnColBlack.Text = "schwarz"
        Me.btnColBlack.ToolTip = "schwarz,grau,silber"
        '
        'btnColYellow
        '
        Me.btnColYellow.Name = "btnColYellow"
        Me.btnColYellow.SmallImage = My.Resources.Resources.btnYellow
        Me.btnColYellow.Text = "Gelb"
        Me.btnColYellow.ToolTip = "gelb,orange,gold"
        '
        'btnColGreen
        '
        Me.btnColGreen.Name = "btnColGreen"
        Me.btnColGreen.SmallImage = CType(resources.GetObject("btnColGreen.SmallImage"), System.Drawing.Image)
        Me.btnColGreen.Text = "Grün"
        Me.btnColGreen.ToolTip = "grün, mintgrün"
        '
        'btnColWhite
        '
        Me.btnColWhite.Name = "btnColWhite"
        Me.btnColWhite.SmallImage = My.Resources.Resources.btnWhite
        Me.btnColWhite.Text = "weiss"
        Me.btnColWhite.ToolTip = "weiss,beige,natur"
        '
        'btnColBrown
        '
        Me.btnColBrown.Name = "btnColBrown"
        Me.btnColBrown.SmallImage = My.Resources.Resources.btnBrown
        Me.btnColBrown.Text = "Braun"
        Me.btnColBrown.ToolTip = "braun,beige,natur"
        '
        'btnColTurquoise
        '
        Me.btnColTurquoise.Name = "btnColTurquoise"
        Me.btnColTurquoise.SmallImage = My.Resources.Resources.btnTurquise
        Me.btnColTurquoise.Text = "Türkis"
        Me.btnColTurquoise.ToolTip = "türkis, mintgrün"
        '
        'btnColBlue
        '
        Me.btnColBlue.Name = "btnColBlue"
        Me.btnColBlue.SmallImage = My.Resources.Resources.btnBlue
        Me.btnColBlue.Text = "Blau"
        Me.btnColBlue.ToolTip = "blau,lila"
        '
        'btnColRed
        '
        Me.btnColRed.Name = "btnColRed"
        Me.btnColRed.SmallImage = My.Resources.Resources.btnRed
        Me.btnColRed.Text = "Rot"
        Me.btnColRed.ToolTip = "rot,orange,rosa,pink,lila"
        '
        'btnColMulti
        '
        Me.btnColMulti.Name = "btnColMulti"
        Me.btnColMulti.SmallImage = My.Resources.Resources.btnMulticolor
        Me.btnColMulti.Text = "Multi"
        Me.btnColMulti.ToolTip = "multicolor"
        '
        'grpSIZ
        '
        Me.grpSIZ.HasLauncherButton = True
        Me.grpSIZ.Items.Add(Me.btnSiz34)
        Me.grpSIZ.Items.Add(Me.btnSiz42)
        Me.grpSIZ.Items.Add(Me.btnSiz50)
        Me.grpSIZ.Items.Add(Me.btnSiz36)
        Me.grpSIZ.Items.Add(Me.btnSiz44)
        Me.grpSIZ.Items.Add(Me.btnSiz52)
        Me.grpSIZ.Items.Add(Me.btnSiz38)
        Me.grpSIZ.Items.Add(Me.btnSiz46)
        Me.grpSIZ.Items.Add(Me.btnSiz54)
        Me.grpSIZ.Items.Add(Me.btnSiz40)
        Me.grpSIZ.Items.Add(Me.btnSiz48)
        Me.grpSIZ.Items.Add(Me.btnSiz56)
        Me.grpSIZ.Items.Add(Me.RibbonSeparator81)
        Me.grpSIZ.Items.Add(Me.btnSizS)
        Me.grpSIZ.Items.Add(Me.btnSizL)
        Me.grpSIZ.Items.Add(Me.btnSizXXL)
        Me.grpSIZ.Items.Add(Me.btnSizM)
        Me.grpSIZ.Items.Add(Me.btnSizXL)
        Me.grpSIZ.Items.Add(Me.btnSiz3XL)
        Me.grpSIZ.Items.Add(Me.RibbonSeparator8)
        Me.grpSIZ.Items.Add(Me.btnSiz4)
        Me.grpSIZ.Items.Add(Me.btnSiz5)
        Me.grpSIZ.Items.Add(Me.btnSiz6)
        Me.grpSIZ.Items.Add(Me.btnSiz7)
        Me.grpSIZ.Items.Add(Me.btnSiz8)
        Me.grpSIZ.Items.Add(Me.btnSiz9)
        Me.grpSIZ.Items.Add(Me.btnSiz10)
        Me.grpSIZ.Items.Add(Me.btnSiz11)
        Me.grpSIZ.Items.Add(Me.btnSiz12)
        Me.grpSIZ.Name = "grpSIZ"
        Me.grpSIZ.Text = "Größe"
        '
        'btnSiz34
        '
        Me.btnSiz34.Name = "btnSiz34"
        Me.btnSiz34.Text = "34"
        Me.btnSiz34.ToolTip = "32-34"
        '
        'btnSiz42
        '
        Me.btnSiz42.Name = "btnSiz42"
        Me.btnSiz42.Text = "42"
        '
        'btnSiz50
        '
        Me.btnSiz50.Name = "btnSiz50"
        Me.btnSiz50.Text = "50"
        '
        'btnSiz36
        '
        Me.btnSiz36.Name = "btnSiz36"
        Me.btnSiz36.Text = "36"
        '
        'btnSiz44
        '
        Me.btnSiz44.Name = "btnSiz44"
        Me.btnSiz44.Text = "44"
        '
        'btnSiz52
        '
        Me.btnSiz52.Name = "btnSiz52"
        Me.btnSiz52.Text = "52"
        '
        'btnSiz38
        '
        Me.btnSiz38.Name = "btnSiz38"
        Me.btnSiz38.Text = "38"
        '
        'btnSiz46
        '
        Me.btnSiz46.Name = "btnSiz46"
        Me.btnSiz46.Text = "46"
        '
        'btnSiz54
        '
        Me.btnSiz54.Name = "btnSiz54"
        Me.btnSiz54.Text = "54"
        '
        'btnSiz40
        '
        Me.btnSiz40.Name = "btnSiz40"
        Me.btnSiz40.Text = "40"
        '
        'btnSiz48
        '
        Me.btnSiz48.Name = "btnSiz48"
        Me.btnSiz48.Text = "48"
        '
        'btnSiz56
        '
        Me.btnSiz56.Name = "btnSiz56"
        Me.btnSiz56.Text = "56"
        Me.btnSiz56.ToolTip = "56-60"
        '
        'RibbonSeparator81
        '
        Me.RibbonSeparator81.Name = "RibbonSeparator81"
        '
        'btnSizS
        '
        Me.btnSizS.Name = "btnSizS"
        Me.btnSizS.Text = "S"
        Me.btnSizS.ToolTip = "XXS-S"
        '
        'btnSizL
        '
        Me.btnSizL.Name = "btnSizL"
        Me.btnSizL.Text = "L"
        '
        'btnSizXXL
        '
        Me.btnSizXXL.Name = "btnSizXXL"
        Me.btnSizXXL.Text = "XXL"
        '
        'btnSizM
        '
        Me.btnSizM.Name = "btnSizM"
        Me.btnSizM.Text = "M"
        '
        'btnSizXL
        '
        Me.btnSizXL.Name = "btnSizXL"
        Me.btnSizXL.Text = "XL"
        '
        'btnSiz3XL
        '
        Me.btnSiz3XL.Name = "btnSiz3XL"
        Me.btnSiz3XL.Text = "3XL"
        Me.btnSiz3XL.ToolTip = "3XL-8XL"
        '
        'RibbonSeparator8
        '
        Me.RibbonSeparator8.Name = "RibbonSeparator8"
        '
        'btnSiz4
        '
        Me.btnSiz4.Name = "btnSiz4"
        Me.btnSiz4.Text = "4"
        '
        'btnSiz5
        '
        Me.btnSiz5.Name = "btnSiz5"
        Me.btnSiz5.Text = "5"
        '
        'btnSiz6
        '
        Me.btnSiz6.Name = "btnSiz6"
        Me.btnSiz6.Text = "6"
        '
        'btnSiz7
        '
        Me.btnSiz7.Name = "btnSiz7"
        Me.btnSiz7.Text = "7"
        '
        'btnSiz8
        '
        Me.btnSiz8.Name = "btnSiz8"
        Me.btnSiz8.Text = "8"
        '
        'btnSiz9
        '
        Me.btnSiz9.Name = "btnSiz9"
        Me.btnSiz9.Text = "9"
        '
        'btnSiz10
        '
        Me.btnSiz10.Name = "btnSiz10"
        Me.btnSiz10.Text = "10"
        '
        'btnSiz11
        '
        Me.btnSiz11.Name = "btnSiz11"
        Me.btnSiz11.Text = "11"
        '
        'btnSiz12
        '
        Me.btnSiz12.Name = "btnSiz12"
        Me.btnSiz12.Text = "12"
        '
        'grpCUP
        '
        Me.grpCUP.HasLauncherButton = True
        Me.grpCUP.Items.Add(Me.btnCupA)
        Me.grpCUP.Items.Add(Me.btnCupD)
        Me.grpCUP.Items.Add(Me.btnCupG)
        Me.grpCUP.Items.Add(Me.btnCupB)
        Me.grpCUP.Items.Add(Me.btnCupE)
        Me.grpCUP.Items.Add(Me.btnCupH)
        Me.grpCUP.Items.Add(Me.btnCupC)
        Me.grpCUP.Items.Add(Me.btnCupF)
        Me.grpCUP.Items.Add(Me.btnCupLeer)
        Me.grpCUP.Name = "grpCUP"
        Me.grpCUP.Text = "CUP"
        '
        'btnCupA
        '
        Me.btnCupA.Name = "btnCupA"
        Me.btnCupA.Text = " A "
        '
        'btnCupD
        '
        Me.btnCupD.Name = "btnCupD"
        Me.btnCupD.Text = " D "
        '
        'btnCupG
        '
        Me.btnCupG.Name = "btnCupG"
        Me.btnCupG.Text = " G "
        '
        'btnCupB
        '
        Me.btnCupB.Name = "btnCupB"
        Me.btnCupB.Text = " B "
        '
        'btnCupE
        '
        Me.btnCupE.Name = "btnCupE"
        Me.btnCupE.Text = " E "
        '
        'btnCupH
        '
        Me.btnCupH.Name = "btnCupH"
        Me.btnCupH.Text = " H "
        '
        'btnCupC
        '
        Me.btnCupC.Name = "btnCupC"
        Me.btnCupC.Text = " C "
        '
        'btnCupF
        '
        Me.btnCupF.Name = "btnCupF"
        Me.btnCupF.Text = " F "
        '
        'btnCupLeer
        '
        Me.btnCupLeer.Name = "btnCupLeer"
        Me.btnCupLeer.SmallImage = CType(resources.GetObject("btnCupLeer.SmallImage"), System.Drawing.Image)
        Me.btnCupLeer.ToolTip = "Ohne CUP"
        '
        'grpSpezial
        '
        Me.grpSpezial.HasLauncherButton = True
        Me.grpSpezial.Items.Add(Me.btnWEI)
        Me.grpSpezial.Items.Add(Me.btnBEA)
        Me.grpSpezial.Items.Add(Me.btnCorsage12)
        Me.grpSpezial.Items.Add(Me.RibbonSeparator1)
        Me.grpSpezial.Items.Add(Me.btnNOS)
        Me.grpSpezial.Items.Add(Me.btnFLY)
        Me.grpSpezial.Items.Add(Me.btnUNI)
        Me.grpSpezial.Items.Add(Me.RibbonSeparator2)
        Me.grpSpezial.Items.Add(Me.btnCUL)
        Me.grpSpezial.Items.Add(Me.btnCAB)
        Me.grpSpezial.Items.Add(Me.btnMAS)
        Me.grpSpezial.Name = "grpSpezial"
        Me.grpSpezial.Text = "Spezial"
        '
        'btnWEI
        '
        Me.btnWEI.Name = "btnWEI"
        Me.btnWEI.Text = "Weiterläufer"
        '
        'btnBEA
        '
        Me.btnBEA.Name = "btnBEA"
        Me.btnBEA.Text = "Beautyform"
        '
        'btnCorsage12
        '
        Me.btnCorsage12.Name = "btnCorsage12"
        Me.btnCorsage12.Text = "1/2 Corsage"
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.Name = "RibbonSeparator1"
        '
        'btnNOS
        '
        Me.btnNOS.Name = "btnNOS"
        Me.btnNOS.Text = "NOS"
        '
        'btnFLY
        '
        Me.btnFLY.Name = "btnFLY"
        Me.btnFLY.Text = "Flyer"
        '
        'btnUNI
        '
        Me.btnUNI.Name = "btnUNI"
        Me.btnUNI.Text = "UNI"
        '
        'RibbonSeparator2
        '
        Me.RibbonSeparator2.Name = "RibbonSeparator2"
        '
        'btnCUL
        '
        Me.btnCUL.Name = "btnCUL"
        Me.btnCUL.Text = "Color u y Life"
        '
        'btnCAB
        '
        Me.btnCAB.Name = "btnCAB"
        Me.btnCAB.Text = "City&&Beach"
        '
        'btnMAS
        '
        Me.btnMAS.Name = "btnMAS"
        Me.btnMAS.Text = "Mastectomy"
        '
        'grpQualitaet
        '
        Me.grpQualitaet.HasLauncherButton = True
        Me.grpQualitaet.Items.Add(Me.btnQuaLycra)
        Me.grpQualitaet.Items.Add(Me.btnQuaXtraLife)
        Me.grpQualitaet.Items.Add(Me.btnQuaElastan)
        Me.grpQualitaet.Items.Add(Me.RibbonSeparator1211)
        Me.grpQualitaet.Items.Add(Me.btnQuaGreenbay)
        Me.grpQualitaet.Items.Add(Me.btnQuaRevolutional)
        Me.grpQualitaet.Items.Add(Me.btnQuaChlorresistent)
        Me.grpQualitaet.Items.Add(Me.RibbonSeparator121)
        Me.grpQualitaet.Items.Add(Me.btnQuaSensitive)
        Me.grpQualitaet.Items.Add(Me.btnQuaViskose)
        Me.grpQualitaet.Items.Add(Me.btnQuaBaumwolle)
        Me.grpQualitaet.Name = "grpQualitaet"
        Me.grpQualitaet.Text = "Qualität"
        '
        'btnQuaLycra
        '
        Me.btnQuaLycra.Name = "btnQuaLycra"
        Me.btnQuaLycra.Text = "Lycra"
        Me.btnQuaLycra.ToggleGroupName = "grpQUA"
        '
        'btnQuaXtraLife
        '
        Me.btnQuaXtraLife.Name = "btnQuaXtraLife"
        Me.btnQuaXtraLife.Text = "XtraLife"
        Me.btnQuaXtraLife.ToggleGroupName = "grpQUA"
        '
        'btnQuaElastan
        '
        Me.btnQuaElastan.Name = "btnQuaElastan"
        Me.btnQuaElastan.Text = "Elastan"
        Me.btnQuaElastan.ToggleGroupName = "grpQUA"
        '
        'RibbonSeparator1211
        '
        Me.RibbonSeparator1211.Name = "RibbonSeparator1211"
        '
        'btnQuaGreenbay
        '
        Me.btnQuaGreenbay.Name = "btnQuaGreenbay"
        Me.btnQuaGreenbay.Text = "GREENbay®"
        Me.btnQuaGreenbay.ToggleGroupName = "grpQUA"
        '
        'btnQuaRevolutional
        '
        Me.btnQuaRevolutional.Name = "btnQuaRevolutional"
        Me.btnQuaRevolutional.Text = "Revolutional"
        Me.btnQuaRevolutional.ToggleGroupName = "grpQUA"
        '
        'btnQuaChlorresistent
        '
        Me.btnQuaChlorresistent.Name = "btnQuaChlorresistent"
        Me.btnQuaChlorresistent.Text = "Chlorresistent"
        Me.btnQuaChlorresistent.ToggleGroupName = "grpQUA"
        '
        'RibbonSeparator121
        '
        Me.RibbonSeparator121.Name = "RibbonSeparator121"
        '
        'btnQuaSensitive
        '
        Me.btnQuaSensitive.Name = "btnQuaSensitive"
        Me.btnQuaSensitive.Text = "Sensitive"
        Me.btnQuaSensitive.ToggleGroupName = "grpQUA"
        '
        'btnQuaViskose
        '
        Me.btnQuaViskose.Name = "btnQuaViskose"
        Me.btnQuaViskose.Text = "Viskose"
        Me.btnQuaViskose.ToggleGroupName = "grpQUA"
        '
        'btnQuaBaumwolle
        '
        Me.btnQuaBaumwolle.Name = "btnQuaBaumwolle"
        Me.btnQuaBaumwolle.Text = "Baumwolle"
        Me.btnQuaBaumwolle.ToggleGroupName = "grpQUA"
        '
        'tabMerkmale
        '
        Me.tabMerkmale.Groups.Add(Me.grpOptik)
        Me.tabMerkmale.Groups.Add(Me.grpSchnitt)
        Me.tabMerkmale.Groups.Add(Me.grpSCL)
        Me.tabMerkmale.Groups.Add(Me.grpBuegel)
        Me.tabMerkmale.Groups.Add(Me.grpStuetze)
        Me.tabMerkmale.Groups.Add(Me.grpTraeger)
        Me.tabMerkmale.Groups.Add(Me.grpHose)
        Me.tabMerkmale.Groups.Add(Me.grpHoehe)
        Me.tabMerkmale.Groups.Add(Me.grpRuecken)
        Me.tabMerkmale.Name = "tabMerkmale"
        Me.tabMerkmale.Text = "Merkmale"
        '
        'grpOptik
        '
        Me.grpOptik.HasLauncherButton = True
        Me.grpOptik.Items.Add(Me.btnOPT_Titel)
        Me.grpOptik.Items.Add(Me.btnOPT_Uni)
        Me.grpOptik.Items.Add(Me.btnOPT_Bunt)
        Me.grpOptik.Items.Add(Me.RibbonSeparator5)
        Me.grpOptik.Items.Add(Me.btnOPT_SW)
        Me.grpOptik.Items.Add(Me.btnOPT_Streifen)
        Me.grpOptik.Items.Add(Me.btnOPT_Tupfen)
        Me.grpOptik.Items.Add(Me.RibbonSeparator6)
        Me.grpOptik.Items.Add(Me.btnOPT_Karo)
        Me.grpOptik.Items.Add(Me.btnOPT_Blumen)
        Me.grpOptik.Items.Add(Me.btnOPT_Allover)
        Me.grpOptik.Items.Add(Me.RibbonSeparator7)
        Me.grpOptik.Items.Add(Me.btnOPT_Animal)
        Me.grpOptik.Items.Add(Me.btnOPT_Maritim)
        Me.grpOptik.Items.Add(Me.btnOPT_Paisley)
        Me.grpOptik.Name = "grpOptik"
        Me.grpOptik.Text = "Optik"
        '
        'btnOPT_Titel
        '
        Me.btnOPT_Titel.Name = "btnOPT_Titel"
        Me.btnOPT_Titel.Text = "Titel"
        '
        'btnOPT_Uni
        '
        Me.btnOPT_Uni.Name = "btnOPT_Uni"
        Me.btnOPT_Uni.Text = "Uni"
        '
        'btnOPT_Bunt
        '
        Me.btnOPT_Bunt.Name = "btnOPT_Bunt"
        Me.btnOPT_Bunt.Text = "Bunt"
        '
        'RibbonSeparator5
        '
        Me.RibbonSeparator5.Name = "RibbonSeparator5"
        '
        'btnOPT_SW
        '
        Me.btnOPT_SW.Name = "btnOPT_SW"
        Me.btnOPT_SW.Text = "s/weiss"
        '
        'btnOPT_Streifen
        '
        Me.btnOPT_Streifen.Name = "btnOPT_Streifen"
        Me.btnOPT_Streifen.Text = "Streifen"
        '
        'btnOPT_Tupfen
        '
        Me.btnOPT_Tupfen.Name = "btnOPT_Tupfen"
        Me.btnOPT_Tupfen.Text = "Tupfen"
        '
        'RibbonSeparator6
        '
        Me.RibbonSeparator6.Name = "RibbonSeparator6"
        '
        'btnOPT_Karo
        '
        Me.btnOPT_Karo.Name = "btnOPT_Karo"
        Me.btnOPT_Karo.Text = "Karo"
        '
        'btnOPT_Blumen
        '
        Me.btnOPT_Blumen.Name = "btnOPT_Blumen"
        Me.btnOPT_Blumen.Text = "Blumen"
        '
        'btnOPT_Allover
        '
        Me.btnOPT_Allover.Name = "btnOPT_Allover"
        Me.btnOPT_Allover.Text = "Allover"
        '
        'RibbonSeparator7
        '
        Me.RibbonSeparator7.Name = "RibbonSeparator7"
        '
        'btnOPT_Animal
        '
        Me.btnOPT_Animal.Name = "btnOPT_Animal"
        Me.btnOPT_Animal.Text = "Animal"
        '
        'btnOPT_Maritim
        '
        Me.btnOPT_Maritim.Name = "btnOPT_Maritim"
        Me.btnOPT_Maritim.Text = "Maritim"
        '
        'btnOPT_Paisley
        '
        Me.btnOPT_Paisley.Name = "btnOPT_Paisley"
        Me.btnOPT_Paisley.Text = "Paisley"
        '
        'grpSchnitt
        '
        Me.grpSchnitt.HasLauncherButton = True
        Me.grpSchnitt.Items.Add(Me.btnBAN)
        Me.grpSchnitt.Items.Add(Me.btnBLA)
        Me.grpSchnitt.Items.Add(Me.btnSOE)
        Me.grpSchnitt.Items.Add(Me.RibbonSeparator4)
        Me.grpSchnitt.Items.Add(Me.btnPUP)
        Me.grpSchnitt.Items.Add(Me.btnTRI)
        Me.grpSchnitt.Items.Add(Me.btnWEN)
        Me.grpSchnitt.Name = "grpSchnitt"
        Me.grpSchnitt.Text = "Schnitt"
        '
        'btnBAN
        '
        Me.btnBAN.Name = "btnBAN"
        Me.btnBAN.Text = "Bandeau"
        '
        'btnBLA
        '
        Me.btnBLA.Name = "btnBLA"
        Me.btnBLA.Text = "Blenden"
        '
        'btnSOE
        '
        Me.btnSOE.Name = "btnSOE"
        Me.btnSOE.Text = "Schößchen"
        '
        'RibbonSeparator4
        '
        Me.RibbonSeparator4.Name = "RibbonSeparator4"
        '
        'btnPUP
        '
        Me.btnPUP.Name = "btnPUP"
        Me.btnPUP.Text = "Push Up"
        '
        'btnTRI
        '
        Me.btnTRI.Name = "btnTRI"
        Me.btnTRI.Text = "Triangel"
        '
        'btnWEN
        '
        Me.btnWEN.Name = "btnWEN"
        Me.btnWEN.Text = "Wendbar"
        '
        'grpSCL
        '
        Me.grpSCL.HasLauncherButton = True
        Me.grpSCL.Items.Add(Me.btnSCLohne)
        Me.grpSCL.Items.Add(Me.btnSCLmit)
        Me.grpSCL.Items.Add(Me.btnHSC)
        Me.grpSCL.Name = "grpSCL"
        Me.grpSCL.Text = "Schalen"
        '
        'btnSCLohne
        '
        Me.btnSCLohne.Name = "btnSCLohne"
        Me.btnSCLohne.Text = "ohne Schalen"
        Me.btnSCLohne.ToggleGroupName = "grpSCL"
        '
        'btnSCLmit
        '
        Me.btnSCLmit.Name = "btnSCLmit"
        Me.btnSCLmit.Text = "mit Schalen"
        Me.btnSCLmit.ToggleGroupName = "grpSCL"
        '
        'btnHSC
        '
        Me.btnHSC.Name = "btnHSC"
        Me.btnHSC.Text = "herausnehmbar"
        Me.btnHSC.ToggleGroupName = "grpSCL"
        '
        'grpBuegel
        '
        Me.grpBuegel.HasLauncherButton = True
        Me.grpBuegel.Items.Add(Me.btnBUEohne)
        Me.grpBuegel.Items.Add(Me.btnBUEmit)
        Me.grpBuegel.Items.Add(Me.btnIBU)
        Me.grpBuegel.Name = "grpBuegel"
        Me.grpBuegel.Text = "Bügel"
        '
        'btnBUEohne
        '
        Me.btnBUEohne.Name = "btnBUEohne"
        Me.btnBUEohne.Text = "ohne Bügel"
        Me.btnBUEohne.ToggleGroupName = "grpBuegel"
        '
        'btnBUEmit
        '
        Me.btnBUEmit.Name = "btnBUEmit"
        Me.btnBUEmit.Text = "mit Bügel"
        Me.btnBUEmit.ToggleGroupName = "grpBuegel"
        '
        'btnIBU
        '
        Me.btnIBU.Name = "btnIBU"
        Me.btnIBU.Text = "Innenbügel"
        Me.btnIBU.ToggleGroupName = "grpBuegel"
        '
        'grpStuetze
        '
        Me.grpStuetze.HasLauncherButton = True
        Me.grpStuetze.Items.Add(Me.btnHST)
        Me.grpStuetze.Items.Add(Me.btnSTU)
        Me.grpStuetze.Name = "grpStuetze"
        Me.grpStuetze.Text = "Stütze"
        '
        'btnHST
        '
        Me.btnHST.Name = "btnHST"
        Me.btnHST.Text = "Halbstütze"
        Me.btnHST.ToggleGroupName = "grpStuetze"
        '
        'btnSTU
        '
        Me.btnSTU.Name = "btnSTU"
        Me.btnSTU.Text = "Stütze"
        Me.btnSTU.ToggleGroupName = "grpStuetze"
        '
        'grpTraeger
        '
        Me.grpTraeger.HasLauncherButton = True
        Me.grpTraeger.Items.Add(Me.btnTWA)
        Me.grpTraeger.Items.Add(Me.btnTRV)
        Me.grpTraeger.Items.Add(Me.RibbonSeparator9)
        Me.grpTraeger.Items.Add(Me.btnTAB)
        Me.grpTraeger.Items.Add(Me.btnTAU)
        Me.grpTraeger.Name = "grpTraeger"
        Me.grpTraeger.Text = "Träger"
        '
        'btnTWA
        '
        Me.btnTWA.Name = "btnTWA"
        Me.btnTWA.Text = "mitwachsend"
        Me.btnTWA.ToggleGroupName = "grpTraeger"
        '
        'btnTRV
        '
        Me.btnTRV.Name = "btnTRV"
        Me.btnTRV.Text = "verstellbar"
        Me.btnTRV.ToggleGroupName = "grpTraeger"
        '
        'RibbonSeparator9
        '
        Me.RibbonSeparator9.Name = "RibbonSeparator9"
        '
        'btnTAB
        '
        Me.btnTAB.Name = "btnTAB"
        Me.btnTAB.Text = "abnehmbar"
        Me.btnTAB.ToggleGroupName = "grpTraeger"
        '
        'btnTAU
        '
        Me.btnTAU.Name = "btnTAU"
        Me.btnTAU.Text = "aushakbar"
        Me.btnTAU.ToggleGroupName = "grpTraeger"
        '
        'grpHose
        '
        Me.grpHose.HasLauncherButton = True
        Me.grpHose.Items.Add(Me.btnHTP)
        Me.grpHose.Items.Add(Me.btnHUE)
        Me.grpHose.Items.Add(Me.btnTSL)
        Me.grpHose.Name = "grpHose"
        Me.grpHose.Text = "Hose"
        '
        'btnHTP
        '
        Me.btnHTP.Name = "btnHTP"
        Me.btnHTP.Text = "Hot pants"
        Me.btnHTP.ToggleGroupName = "grpHosen"
        '
        'btnHUE
        '
        Me.btnHUE.Name = "btnHUE"
        Me.btnHUE.Text = "Hüfthose"
        Me.btnHUE.ToggleGroupName = "grpHosen"
        '
        'btnTSL
        '
        Me.btnTSL.Name = "btnTSL"
        Me.btnTSL.Text = "Taillienslip"
        Me.btnTSL.ToggleGroupName = "grpHosen"
        '
        'grpHoehe
        '
        Me.grpHoehe.HasLauncherButton = True
        Me.grpHoehe.Items.Add(Me.btnHBUschmal)
        Me.grpHoehe.Items.Add(Me.btnHBUnormal)
        Me.grpHoehe.Items.Add(Me.btnHBUbreit)
        Me.grpHoehe.Name = "grpHoehe"
        Me.grpHoehe.Text = "Höhe"
        '
        'btnHBUschmal
        '
        Me.btnHBUschmal.Name = "btnHBUschmal"
        Me.btnHBUschmal.Text = "schmal"
        Me.btnHBUschmal.ToggleGroupName = "grpBund"
        '
        'btnHBUnormal
        '
        Me.btnHBUnormal.Name = "btnHBUnormal"
        Me.btnHBUnormal.Text = "normal"
        Me.btnHBUnormal.ToggleGroupName = "grpBund"
        '
        'btnHBUbreit
        '
        Me.btnHBUbreit.Name = "btnHBUbreit"
        Me.btnHBUbreit.Text = "breit"
        Me.btnHBUbreit.ToggleGroupName = "grpBund"
        '
        'grpRuecken
        '
        Me.grpRuecken.HasLauncherButton = True
        Me.grpRuecken.Items.Add(Me.btnHRU)
        Me.grpRuecken.Items.Add(Me.btnTRU)
        Me.grpRuecken.Items.Add(Me.btnKRU)
        Me.grpRuecken.Name = "grpRuecken"
        Me.grpRuecken.Text = "Rücken"
        '
        'btnHRU
        '
        Me.btnHRU.Name = "btnHRU"
        Me.btnHRU.Text = "hoher"
        Me.btnHRU.ToggleGroupName = "grpRuecken"
        '
        'btnTRU
        '
        Me.btnTRU.Name = "btnTRU"
        Me.btnTRU.Text = "tiefer"
        Me.btnTRU.ToggleGroupName = "grpRuecken"
        '
        'btnKRU
        '
        Me.btnKRU.Name = "btnKRU"
        Me.btnKRU.Text = "Kreuz"
        Me.btnKRU.ToggleGroupName = "grpRuecken"
        '
        'tabKunde
        '
        Me.tabKunde.Groups.Add(Me.grpKunde)
        Me.tabKunde.Name = "tabKunde"
        Me.tabKunde.Text = "Kunde"
        '
        'grpKunde
        '
        Me.grpKunde.HasLauncherButton = True
        Me.grpKunde.Items.Add(Me.cbxKunde)
        Me.grpKunde.Name = "grpKunde"
        Me.grpKunde.Text = "Kunde"
        '
        'cbxKunde
        '
        Me.cbxKunde.Label = "Name"
        Me.cbxKunde.LabelWidth = 35
        Me.cbxKunde.MaxDropDownItems = 50
        Me.cbxKunde.Name = "cbxKunde"
        Me.cbxKunde.TextAreaWidth = 500
        '
        'RibbonTopToolBar1
        '
        Me.RibbonTopToolBar1.Name = "RibbonTopToolBar1"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'RibbonToggleButton92
        '
        Me.RibbonToggleButton92.Name = "RibbonToggleButton92"
        Me.RibbonToggleButton92.Text = "max. 7 Tage"
        '
        'C1SplitContainer1
        '
        Me.C1SplitContainer1.AutoSizeElement = CType(3, C1.Framework.AutoSizeElement)
        Me.C1SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.C1SplitContainer1.CollapsingCueColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.C1SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1SplitContainer1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.C1SplitContainer1.Location = New System.Drawing.Point(0, 132)
        Me.C1SplitContainer1.Name = "C1SplitContainer1"
        Me.C1SplitContainer1.Panels.Add(Me.C1PanelBild)
        Me.C1SplitContainer1.Panels.Add(Me.C1PanelListe)
        Me.C1SplitContainer1.Size = New System.Drawing.Size(1366, 668)
        Me.C1SplitContainer1.TabIndex = 56
        '
        'C1PanelBild
        '
        Me.C1PanelBild.Controls.Add(Me.lvwBilder)
        Me.C1PanelBild.Dock = CType(2, C1.Win.C1SplitContainer.PanelDockStyle)
        Me.C1PanelBild.Location = New System.Drawing.Point(0, 0)
        Me.C1PanelBild.Name = "C1PanelBild"
        Me.C1PanelBild.Size = New System.Drawing.Size(421, 668)
        Me.C1PanelBild.SizeRatio = 30.878R
        Me.C1PanelBild.TabIndex = 1
        Me.C1PanelBild.Width = 421
        '
        'lvwBilder
        '
        Me.lvwBilder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwBilder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwBilder.HideSelection = False
        Me.lvwBilder.Location = New System.Drawing.Point(0, 0)
        Me.lvwBilder.Name = "lvwBilder"
        Me.lvwBilder.Size = New System.Drawing.Size(421, 668)
        Me.lvwBilder.TabIndex = 14
        Me.lvwBilder.UseCompatibleStateImageBehavior = False
        '
        'C1PanelListe
        '
        Me.C1PanelListe.Controls.Add(Me.dgBestand)
        Me.C1PanelListe.Dock = CType(2, C1.Win.C1SplitContainer.PanelDockStyle)
        Me.C1PanelListe.Height = 668
        Me.C1PanelListe.Location = New System.Drawing.Point(425, 0)
        Me.C1PanelListe.Name = "C1PanelListe"
        Me.C1PanelListe.Size = New System.Drawing.Size(941, 668)
        Me.C1PanelListe.SizeRatio = 49.373R
        Me.C1PanelListe.TabIndex = 0
        Me.C1PanelListe.Width = 941
        '
        'imlBilder
        '
        Me.imlBilder.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imlBilder.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlBilder.TransparentColor = System.Drawing.Color.Transparent
        '
        'ctlLagerbestand
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.C1SplitContainer1)
        Me.Controls.Add(Me.cbxDesign)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlLagerbestand"
        Me.Size = New System.Drawing.Size(1366, 800)
        CType(Me.dgBestand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgContextMenuStrip.ResumeLayout(False)
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1SplitContainer1.ResumeLayout(False)
        Me.C1PanelBild.ResumeLayout(False)
        Me.C1PanelListe.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub 'InitializeComponent
End Class
End Namespace
