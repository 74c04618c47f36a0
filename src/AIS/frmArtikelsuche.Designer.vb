Namespace AIS
Partial Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArtikelsuche))
        Me.C1SuperTooltip = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.imlArtikel = New System.Windows.Forms.ImageList(Me.components)
        Me.lvwArtikel = New System.Windows.Forms.ListView()
        Me.btnMarkieren = New System.Windows.Forms.Button()
        Me.btnUebernehmen = New System.Windows.Forms.Button()
        Me.btnAbbrechen = New System.Windows.Forms.Button()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonBottomToolBar1 = New C1.Win.C1Ribbon.RibbonBottomToolBar()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.AL = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.RibbonSeparator14 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.cbxLIT = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.RibbonSeparator10 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.cbxSORT = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.btnSORT_ART = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnSORT_TOP = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnSORT_NAME = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator15 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnFilterReset = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.tabAllgemein = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpKOL = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnMain = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnPreview = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpMAR = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnMAR_SM = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnMAR_SF = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnMAR_OL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnMAR_OP = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnMAR_WB = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpPGR = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnBikini = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnTankini = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnAnzug = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator3 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnEZT_Oberteil = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnEZT_Hose = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator17 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnStrand = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnHerren = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnKinder = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpSpezial = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnNOS = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnFLY = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator1 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnCUL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnMAS = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnBEA = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator18 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnVFU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCorsage12 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator2 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.grpSIZ = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnSiz34 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz42 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz50 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz36 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz44 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz52 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz38 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz46 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz54 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz40 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz48 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz56 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator8 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnSizS = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSizL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSizXXL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSizM = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSizXL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSiz3XL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpCUP = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnCupA = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupD = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupG = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupB = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupE = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupH = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupC = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupF = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnCupLeer = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpCOL = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnColBlack = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColYellow = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColGreen = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColWhite = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColBrown = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColTurquoise = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColBlue = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColRed = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnColMulti = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpOptik = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnOPT_Titel = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Uni = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Bunt = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator5 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnOPT_SW = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Streifen = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Tupfen = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator6 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnOPT_Karo = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Blumen = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Allover = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator7 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnOPT_Animal = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Maritim = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnOPT_Paisley = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpLIT = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnLITsofort = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnLIT7 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnLIT14 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpQualitaet = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnQuaLycra = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnQuaXtraLife = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnQuaElastan = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator12 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnQuaGreenbay = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnQuaRevolutional = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnQuaChlorresistent = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator121 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnQuaSensitive = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnQuaViskose = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnQuaBaumwolle = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.tabMerkmale = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpSchnitt = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnBAN = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnBLA = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnBUS = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator4 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnSOE = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnTRI = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnWEN = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpSchale = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnSCLmit = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSCLohne = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnHSC = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator16 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnPUP = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSPC = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSUC = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpBuegel = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnBUEmit = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnBUEohne = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnIBU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpStuetze = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnHST = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSTU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSST = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpTraeger = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnTWA = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnTRV = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator9 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnTAB = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnTAU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnKMV = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpHose = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnHTP = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnHUE = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnTSL = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator13 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnVSH_VSA = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpHoehe = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnHBUschmal = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnHBUnormal = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnHBUbreit = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpRuecken = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnHRU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnTRU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonSeparator11 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnKRU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.btnSRU = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.grpAlle = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnALLE = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonTopToolBar1 = New C1.Win.C1Ribbon.RibbonTopToolBar()
        Me.lblAnzahl = New System.Windows.Forms.Label()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1SuperTooltip
        '
        Me.C1SuperTooltip.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'imlArtikel
        '
        Me.imlArtikel.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imlArtikel.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlArtikel.TransparentColor = System.Drawing.Color.Transparent
        '
        'lvwArtikel
        '
        Me.lvwArtikel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwArtikel.CheckBoxes = True
        Me.lvwArtikel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lvwArtikel.HideSelection = False
        Me.lvwArtikel.HoverSelection = True
        Me.lvwArtikel.Location = New System.Drawing.Point(0, 129)
        Me.lvwArtikel.Name = "lvwArtikel"
        Me.lvwArtikel.Size = New System.Drawing.Size(1350, 515)
        Me.lvwArtikel.TabIndex = 24
        Me.lvwArtikel.UseCompatibleStateImageBehavior = False
        '
        'btnMarkieren
        '
        Me.btnMarkieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMarkieren.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMarkieren.Location = New System.Drawing.Point(597, 650)
        Me.btnMarkieren.Name = "btnMarkieren"
        Me.btnMarkieren.Size = New System.Drawing.Size(159, 32)
        Me.btnMarkieren.TabIndex = 27
        Me.btnMarkieren.Text = "Markierung umkehren"
        '
        'btnUebernehmen
        '
        Me.btnUebernehmen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUebernehmen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnUebernehmen.Location = New System.Drawing.Point(1142, 650)
        Me.btnUebernehmen.Name = "btnUebernehmen"
        Me.btnUebernehmen.Size = New System.Drawing.Size(120, 32)
        Me.btnUebernehmen.TabIndex = 26
        Me.btnUebernehmen.Text = "Übernehmen"
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbbrechen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAbbrechen.Location = New System.Drawing.Point(1006, 650)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(120, 32)
        Me.btnAbbrechen.TabIndex = 25
        Me.btnAbbrechen.Text = "Abbrechen"
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.BottomToolBarHolder = Me.RibbonBottomToolBar1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1350, 132)
        Me.C1Ribbon1.Tabs.Add(Me.tabAllgemein)
        Me.C1Ribbon1.Tabs.Add(Me.tabMerkmale)
        Me.C1Ribbon1.TopToolBarHolder = Me.RibbonTopToolBar1
        Me.C1Ribbon1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2010Blue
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
        Me.RibbonConfigToolBar1.Items.Add(Me.AL)
        Me.RibbonConfigToolBar1.Items.Add(Me.RibbonSeparator14)
        Me.RibbonConfigToolBar1.Items.Add(Me.cbxLIT)
        Me.RibbonConfigToolBar1.Items.Add(Me.RibbonSeparator10)
        Me.RibbonConfigToolBar1.Items.Add(Me.cbxSORT)
        Me.RibbonConfigToolBar1.Items.Add(Me.RibbonSeparator15)
        Me.RibbonConfigToolBar1.Items.Add(Me.btnFilterReset)
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'AL
        '
        Me.AL.Label = "Suche"
        Me.AL.Name = "AL"
        Me.AL.TextAreaWidth = 200
        '
        'RibbonSeparator14
        '
        Me.RibbonSeparator14.Name = "RibbonSeparator14"
        '
        'cbxLIT
        '
        Me.cbxLIT.Checked = True
        Me.cbxLIT.Name = "cbxLIT"
        Me.cbxLIT.Text = "Liefertermin ab"
        '
        'RibbonSeparator10
        '
        Me.RibbonSeparator10.Name = "RibbonSeparator10"
        '
        'cbxSORT
        '
        Me.cbxSORT.Items.Add(Me.btnSORT_ART)
        Me.cbxSORT.Items.Add(Me.btnSORT_TOP)
        Me.cbxSORT.Items.Add(Me.btnSORT_NAME)
        Me.cbxSORT.Label = "Sortierung"
        Me.cbxSORT.Name = "cbxSORT"
        '
        'btnSORT_ART
        '
        Me.btnSORT_ART.Name = "btnSORT_ART"
        Me.btnSORT_ART.Text = "Artikel"
        '
        'btnSORT_TOP
        '
        Me.btnSORT_TOP.Name = "btnSORT_TOP"
        Me.btnSORT_TOP.Text = "Top->Flop"
        '
        'btnSORT_NAME
        '
        Me.btnSORT_NAME.Name = "btnSORT_NAME"
        Me.btnSORT_NAME.Text = "Name"
        '
        'RibbonSeparator15
        '
        Me.RibbonSeparator15.Name = "RibbonSeparator15"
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
        Me.tabAllgemein.Groups.Add(Me.grpKOL)
        Me.tabAllgemein.Groups.Add(Me.grpMAR)
        Me.tabAllgemein.Groups.Add(Me.grpPGR)
        Me.tabAllgemein.Groups.Add(Me.grpSpezial)
        Me.tabAllgemein.Groups.Add(Me.grpSIZ)
        Me.tabAllgemein.Groups.Add(Me.grpCUP)
        Me.tabAllgemein.Groups.Add(Me.grpCOL)
        Me.tabAllgemein.Groups.Add(Me.grpOptik)
        Me.tabAllgemein.Groups.Add(Me.grpLIT)
        Me.tabAllgemein.Groups.Add(Me.grpQualitaet)
        Me.tabAllgemein.Name = "tabAllgemein"
        Me.tabAllgemein.Text = "Allgemein"
        '
        'grpKOL
        '
        Me.grpKOL.HasLauncherButton = True
        Me.grpKOL.Items.Add(Me.btnMain)
        Me.grpKOL.Items.Add(Me.btnPreview)
        Me.grpKOL.Name = "grpKOL"
        Me.grpKOL.Text = "Kollektion"
        '
        'btnMain
        '
        Me.btnMain.Name = "btnMain"
        Me.btnMain.Tag = ""
        Me.btnMain.Text = "Main"
        Me.btnMain.ToggleGroupName = "grpKOL"
        '
        'btnPreview
        '
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.ToggleGroupName = "grpKOL"
        '
        'grpMAR
        '
        Me.grpMAR.HasLauncherButton = True
        Me.grpMAR.Items.Add(Me.btnMAR_SM)
        Me.grpMAR.Items.Add(Me.btnMAR_SF)
        Me.grpMAR.Items.Add(Me.btnMAR_OL)
        Me.grpMAR.Items.Add(Me.btnMAR_OP)
        Me.grpMAR.Items.Add(Me.btnMAR_WB)
        Me.grpMAR.Name = "grpMAR"
        Me.grpMAR.Text = "Marke"
        '
        'btnMAR_SM
        '
        Me.btnMAR_SM.Name = "btnMAR_SM"
        Me.btnMAR_SM.Text = "Sunmarin"
        '
        'btnMAR_SF
        '
        Me.btnMAR_SF.Name = "btnMAR_SF"
        Me.btnMAR_SF.Text = "Sunflair"
        '
        'btnMAR_OL
        '
        Me.btnMAR_OL.Name = "btnMAR_OL"
        Me.btnMAR_OL.Text = "Olympia"
        '
        'btnMAR_OP
        '
        Me.btnMAR_OP.Name = "btnMAR_OP"
        Me.btnMAR_OP.Text = "Opera"
        '
        'btnMAR_WB
        '
        Me.btnMAR_WB.Name = "btnMAR_WB"
        Me.btnMAR_WB.Text = "Wavebreaker"
        '
        'grpPGR
        '
        Me.grpPGR.HasLauncherButton = True
        Me.grpPGR.Items.Add(Me.btnBikini)
        Me.grpPGR.Items.Add(Me.btnTankini)
        Me.grpPGR.Items.Add(Me.btnAnzug)
        Me.grpPGR.Items.Add(Me.RibbonSeparator3)
        Me.grpPGR.Items.Add(Me.btnEZT_Oberteil)
        Me.grpPGR.Items.Add(Me.btnEZT_Hose)
        Me.grpPGR.Items.Add(Me.RibbonSeparator17)
        Me.grpPGR.Items.Add(Me.btnStrand)
        Me.grpPGR.Items.Add(Me.btnHerren)
        Me.grpPGR.Items.Add(Me.btnKinder)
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
        'btnAnzug
        '
        Me.btnAnzug.Name = "btnAnzug"
        Me.btnAnzug.Text = "Anzug"
        '
        'RibbonSeparator3
        '
        Me.RibbonSeparator3.Name = "RibbonSeparator3"
        '
        'btnEZT_Oberteil
        '
        Me.btnEZT_Oberteil.Name = "btnEZT_Oberteil"
        Me.btnEZT_Oberteil.Text = "Oberteil"
        Me.btnEZT_Oberteil.ToolTip = "Mix&Match Bikini Oberteil"
        '
        'btnEZT_Hose
        '
        Me.btnEZT_Hose.Name = "btnEZT_Hose"
        Me.btnEZT_Hose.Text = "Hose"
        '
        'RibbonSeparator17
        '
        Me.RibbonSeparator17.Name = "RibbonSeparator17"
        '
        'btnStrand
        '
        Me.btnStrand.Name = "btnStrand"
        Me.btnStrand.Text = "Strand"
        '
        'btnHerren
        '
        Me.btnHerren.Name = "btnHerren"
        Me.btnHerren.Text = "Herren"
        '
        'btnKinder
        '
        Me.btnKinder.Name = "btnKinder"
        Me.btnKinder.Text = "Kinder"
        '
        'grpSpezial
        '
        Me.grpSpezial.HasLauncherButton = True
        Me.grpSpezial.Items.Add(Me.btnNOS)
        Me.grpSpezial.Items.Add(Me.btnFLY)
        Me.grpSpezial.Items.Add(Me.RibbonSeparator1)
        Me.grpSpezial.Items.Add(Me.btnCUL)
        Me.grpSpezial.Items.Add(Me.btnMAS)
        Me.grpSpezial.Items.Add(Me.btnBEA)
        Me.grpSpezial.Items.Add(Me.RibbonSeparator18)
        Me.grpSpezial.Items.Add(Me.btnVFU)
        Me.grpSpezial.Items.Add(Me.btnCorsage12)
        Me.grpSpezial.Items.Add(Me.RibbonSeparator2)
        Me.grpSpezial.Name = "grpSpezial"
        Me.grpSpezial.Text = "Spezial"
        '
        'btnNOS
        '
        Me.btnNOS.Name = "btnNOS"
        Me.btnNOS.Text = "NOS"
        '
        'btnFLY
        '
        Me.btnFLY.Name = "btnFLY"
        Me.btnFLY.Text = "Flyer1"
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.Name = "RibbonSeparator1"
        '
        'btnCUL
        '
        Me.btnCUL.Name = "btnCUL"
        Me.btnCUL.Text = "Color u y Life"
        '
        'btnMAS
        '
        Me.btnMAS.Name = "btnMAS"
        Me.btnMAS.Text = "Mastectomy"
        '
        'btnBEA
        '
        Me.btnBEA.Name = "btnBEA"
        Me.btnBEA.Text = "Beautyform"
        '
        'RibbonSeparator18
        '
        Me.RibbonSeparator18.Name = "RibbonSeparator18"
        '
        'btnVFU
        '
        Me.btnVFU.Name = "btnVFU"
        Me.btnVFU.Text = "Ungefüttert"
        '
        'btnCorsage12
        '
        Me.btnCorsage12.Name = "btnCorsage12"
        Me.btnCorsage12.Text = "1/2 Corsage"
        '
        'RibbonSeparator2
        '
        Me.RibbonSeparator2.Name = "RibbonSeparator2"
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
        Me.grpSIZ.Items.Add(Me.RibbonSeparator8)
        Me.grpSIZ.Items.Add(Me.btnSizS)
        Me.grpSIZ.Items.Add(Me.btnSizL)
        Me.grpSIZ.Items.Add(Me.btnSizXXL)
        Me.grpSIZ.Items.Add(Me.btnSizM)
        Me.grpSIZ.Items.Add(Me.btnSizXL)
        Me.grpSIZ.Items.Add(Me.btnSiz3XL)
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
        'RibbonSeparator8
        '
        Me.RibbonSeparator8.Name = "RibbonSeparator8"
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
        Me.btnColBlack.SmallImage = CType(resources.GetObject("btnColBlack.SmallImage"), System.Drawing.Image)
        Me.btnColBlack.Text = "schwarz"
        Me.btnColBlack.ToolTip = "schwarz,grau,silber"
        '
        'btnColYellow
        '
        Me.btnColYellow.Name = "btnColYellow"
        Me.btnColYellow.SmallImage = CType(resources.GetObject("btnColYellow.SmallImage"), System.Drawing.Image)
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
        Me.btnColWhite.SmallImage = CType(resources.GetObject("btnColWhite.SmallImage"), System.Drawing.Image)
        Me.btnColWhite.Text = "weiss"
        Me.btnColWhite.ToolTip = "weiss,beige,natur"
        '
        'btnColBrown
        '
        Me.btnColBrown.Name = "btnColBrown"
        Me.btnColBrown.SmallImage = CType(resources.GetObject("btnColBrown.SmallImage"), System.Drawing.Image)
        Me.btnColBrown.Text = "Braun"
        Me.btnColBrown.ToolTip = "braun,beige,natur,terrakotta"
        '
        'btnColTurquoise
        '
        Me.btnColTurquoise.Name = "btnColTurquoise"
        Me.btnColTurquoise.SmallImage = CType(resources.GetObject("btnColTurquoise.SmallImage"), System.Drawing.Image)
        Me.btnColTurquoise.Text = "Türkis"
        Me.btnColTurquoise.ToolTip = "türkis, mintgrün"
        '
        'btnColBlue
        '
        Me.btnColBlue.Name = "btnColBlue"
        Me.btnColBlue.SmallImage = CType(resources.GetObject("btnColBlue.SmallImage"), System.Drawing.Image)
        Me.btnColBlue.Text = "Blau"
        Me.btnColBlue.ToolTip = "blau,lila,jeans"
        '
        'btnColRed
        '
        Me.btnColRed.Name = "btnColRed"
        Me.btnColRed.SmallImage = CType(resources.GetObject("btnColRed.SmallImage"), System.Drawing.Image)
        Me.btnColRed.Text = "Rot"
        Me.btnColRed.ToolTip = "rot,orange,rosa,pink,lila"
        '
        'btnColMulti
        '
        Me.btnColMulti.Name = "btnColMulti"
        Me.btnColMulti.SmallImage = CType(resources.GetObject("btnColMulti.SmallImage"), System.Drawing.Image)
        Me.btnColMulti.Text = "Multi"
        Me.btnColMulti.ToolTip = "multicolor"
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
        'grpQualitaet
        '
        Me.grpQualitaet.HasLauncherButton = True
        Me.grpQualitaet.Items.Add(Me.btnQuaLycra)
        Me.grpQualitaet.Items.Add(Me.btnQuaXtraLife)
        Me.grpQualitaet.Items.Add(Me.btnQuaElastan)
        Me.grpQualitaet.Items.Add(Me.RibbonSeparator12)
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
        'RibbonSeparator12
        '
        Me.RibbonSeparator12.Name = "RibbonSeparator12"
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
        Me.tabMerkmale.Groups.Add(Me.grpSchnitt)
        Me.tabMerkmale.Groups.Add(Me.grpSchale)
        Me.tabMerkmale.Groups.Add(Me.grpBuegel)
        Me.tabMerkmale.Groups.Add(Me.grpStuetze)
        Me.tabMerkmale.Groups.Add(Me.grpTraeger)
        Me.tabMerkmale.Groups.Add(Me.grpHose)
        Me.tabMerkmale.Groups.Add(Me.grpHoehe)
        Me.tabMerkmale.Groups.Add(Me.grpRuecken)
        Me.tabMerkmale.Groups.Add(Me.grpAlle)
        Me.tabMerkmale.Name = "tabMerkmale"
        Me.tabMerkmale.Text = "Merkmale"
        '
        'grpSchnitt
        '
        Me.grpSchnitt.HasLauncherButton = True
        Me.grpSchnitt.Items.Add(Me.btnBAN)
        Me.grpSchnitt.Items.Add(Me.btnBLA)
        Me.grpSchnitt.Items.Add(Me.btnBUS)
        Me.grpSchnitt.Items.Add(Me.RibbonSeparator4)
        Me.grpSchnitt.Items.Add(Me.btnSOE)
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
        'btnBUS
        '
        Me.btnBUS.Name = "btnBUS"
        Me.btnBUS.Text = "Bustier"
        '
        'RibbonSeparator4
        '
        Me.RibbonSeparator4.Name = "RibbonSeparator4"
        '
        'btnSOE
        '
        Me.btnSOE.Name = "btnSOE"
        Me.btnSOE.Text = "Schößchen"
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
        'grpSchale
        '
        Me.grpSchale.HasLauncherButton = True
        Me.grpSchale.Items.Add(Me.btnSCLmit)
        Me.grpSchale.Items.Add(Me.btnSCLohne)
        Me.grpSchale.Items.Add(Me.btnHSC)
        Me.grpSchale.Items.Add(Me.RibbonSeparator16)
        Me.grpSchale.Items.Add(Me.btnPUP)
        Me.grpSchale.Items.Add(Me.btnSPC)
        Me.grpSchale.Items.Add(Me.btnSUC)
        Me.grpSchale.Name = "grpSchale"
        Me.grpSchale.Text = "Schalen"
        '
        'btnSCLmit
        '
        Me.btnSCLmit.Name = "btnSCLmit"
        Me.btnSCLmit.Text = "mit Schalen"
        Me.btnSCLmit.ToggleGroupName = "grpSchale"
        '
        'btnSCLohne
        '
        Me.btnSCLohne.Name = "btnSCLohne"
        Me.btnSCLohne.Text = "ohne Schalen"
        Me.btnSCLohne.ToggleGroupName = "grpSchale"
        '
        'btnHSC
        '
        Me.btnHSC.Name = "btnHSC"
        Me.btnHSC.Text = "herausnehmbar"
        Me.btnHSC.ToggleGroupName = "grpSchale"
        '
        'RibbonSeparator16
        '
        Me.RibbonSeparator16.Name = "RibbonSeparator16"
        '
        'btnPUP
        '
        Me.btnPUP.Name = "btnPUP"
        Me.btnPUP.Text = "Push Up"
        Me.btnPUP.ToggleGroupName = "grpSchale"
        '
        'btnSPC
        '
        Me.btnSPC.Name = "btnSPC"
        Me.btnSPC.Text = "SpacerCup"
        Me.btnSPC.ToggleGroupName = "grpSchale"
        '
        'btnSUC
        '
        Me.btnSUC.Name = "btnSUC"
        Me.btnSUC.Text = "SuperCup"
        Me.btnSUC.ToggleGroupName = "grpSchale"
        '
        'grpBuegel
        '
        Me.grpBuegel.HasLauncherButton = True
        Me.grpBuegel.Items.Add(Me.btnBUEmit)
        Me.grpBuegel.Items.Add(Me.btnBUEohne)
        Me.grpBuegel.Items.Add(Me.btnIBU)
        Me.grpBuegel.Name = "grpBuegel"
        Me.grpBuegel.Text = "Bügel"
        '
        'btnBUEmit
        '
        Me.btnBUEmit.Name = "btnBUEmit"
        Me.btnBUEmit.Text = "mit Bügel"
        Me.btnBUEmit.ToggleGroupName = "grpBuegel"
        '
        'btnBUEohne
        '
        Me.btnBUEohne.Name = "btnBUEohne"
        Me.btnBUEohne.Text = "ohne Bügel"
        Me.btnBUEohne.ToggleGroupName = "grpBuegel"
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
        Me.grpStuetze.Items.Add(Me.btnSST)
        Me.grpStuetze.Name = "grpStuetze"
        Me.grpStuetze.Text = "Stütze"
        '
        'btnHST
        '
        Me.btnHST.Name = "btnHST"
        Me.btnHST.Text = "Petticoat/Tüll"
        Me.btnHST.ToggleGroupName = "grpStuetze"
        '
        'btnSTU
        '
        Me.btnSTU.Name = "btnSTU"
        Me.btnSTU.Text = "Futterstütze"
        Me.btnSTU.ToggleGroupName = "grpStuetze"
        '
        'btnSST
        '
        Me.btnSST.Name = "btnSST"
        Me.btnSST.Text = "Softstütze"
        Me.btnSST.ToggleGroupName = "grpStuetze"
        '
        'grpTraeger
        '
        Me.grpTraeger.HasLauncherButton = True
        Me.grpTraeger.Items.Add(Me.btnTWA)
        Me.grpTraeger.Items.Add(Me.btnTRV)
        Me.grpTraeger.Items.Add(Me.RibbonSeparator9)
        Me.grpTraeger.Items.Add(Me.btnTAB)
        Me.grpTraeger.Items.Add(Me.btnTAU)
        Me.grpTraeger.Items.Add(Me.btnKMV)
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
        'btnKMV
        '
        Me.btnKMV.Name = "btnKMV"
        Me.btnKMV.Text = "Komfort VS"
        Me.btnKMV.ToolTip = "Komfortverschluß"
        '
        'grpHose
        '
        Me.grpHose.HasLauncherButton = True
        Me.grpHose.Items.Add(Me.btnHTP)
        Me.grpHose.Items.Add(Me.btnHUE)
        Me.grpHose.Items.Add(Me.btnTSL)
        Me.grpHose.Items.Add(Me.RibbonSeparator13)
        Me.grpHose.Items.Add(Me.btnVSH_VSA)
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
        'RibbonSeparator13
        '
        Me.RibbonSeparator13.Name = "RibbonSeparator13"
        '
        'btnVSH_VSA
        '
        Me.btnVSH_VSA.Name = "btnVSH_VSA"
        Me.btnVSH_VSA.Text = "verstellbar"
        Me.btnVSH_VSA.ToolTip = "Verstellbare Hose oder Anzug"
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
        Me.grpRuecken.Items.Add(Me.RibbonSeparator11)
        Me.grpRuecken.Items.Add(Me.btnKRU)
        Me.grpRuecken.Items.Add(Me.btnSRU)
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
        'RibbonSeparator11
        '
        Me.RibbonSeparator11.Name = "RibbonSeparator11"
        '
        'btnKRU
        '
        Me.btnKRU.Name = "btnKRU"
        Me.btnKRU.Text = "Kreuz"
        Me.btnKRU.ToggleGroupName = "grpRuecken"
        '
        'btnSRU
        '
        Me.btnSRU.Name = "btnSRU"
        Me.btnSRU.Text = "Sport"
        '
        'grpAlle
        '
        Me.grpAlle.HasLauncherButton = True
        Me.grpAlle.Items.Add(Me.btnALLE)
        Me.grpAlle.Name = "grpAlle"
        Me.grpAlle.Text = "Artikel"
        '
        'btnALLE
        '
        Me.btnALLE.Name = "btnALLE"
        Me.btnALLE.Text = "Alle"
        Me.btnALLE.ToggleGroupName = "grpAlle"
        '
        'RibbonTopToolBar1
        '
        Me.RibbonTopToolBar1.Name = "RibbonTopToolBar1"
        '
        'lblAnzahl
        '
        Me.lblAnzahl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAnzahl.AutoSize = True
        Me.lblAnzahl.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzahl.Location = New System.Drawing.Point(4, 654)
        Me.lblAnzahl.Name = "lblAnzahl"
        Me.lblAnzahl.Size = New System.Drawing.Size(59, 32)
        Me.lblAnzahl.TabIndex = 32
        Me.lblAnzahl.Text = "100"
        '
        'frmArtikelsuche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 690)
        Me.Controls.Add(Me.lblAnzahl)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.lvwArtikel)
        Me.Controls.Add(Me.btnMarkieren)
        Me.Controls.Add(Me.btnUebernehmen)
        Me.Controls.Add(Me.btnAbbrechen)
        Me.Name = "frmArtikelsuche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Artikelsuche"
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
