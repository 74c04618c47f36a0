Namespace AIS
Partial Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlS_Kundenstatistik))
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Me.DsPDM1 = New AIS.dsKunden
        Me.ribKundenliste = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.btnPGR_Bikini = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_Anzug = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_Strand = New DevExpress.XtraBars.BarCheckItem
        Me.btnFKT_ohneSchale = New DevExpress.XtraBars.BarCheckItem
        Me.btnTEIARB = New DevExpress.XtraBars.BarEditItem
        Me.btnPGR_Tankini = New DevExpress.XtraBars.BarCheckItem
        Me.btnDelete = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_Herren = New DevExpress.XtraBars.BarCheckItem
        Me.btnFKT_Bügel = New DevExpress.XtraBars.BarCheckItem
        Me.btnFKT_BügelSchale = New DevExpress.XtraBars.BarCheckItem
        Me.btnFKT_mitSchale = New DevExpress.XtraBars.BarCheckItem
        Me.btnFKT_Prothesen = New DevExpress.XtraBars.BarCheckItem
        Me.btnFKT_Corsagen = New DevExpress.XtraBars.BarCheckItem
        Me.btnFRM_StrandHerren = New DevExpress.XtraBars.BarCheckItem
        Me.btnFRM_SchaleHeraus = New DevExpress.XtraBars.BarCheckItem
        Me.btnFRM_Bandeau = New DevExpress.XtraBars.BarCheckItem
        Me.btnFRM_normaleHO = New DevExpress.XtraBars.BarCheckItem
        Me.btnFRM_TaillienHose = New DevExpress.XtraBars.BarCheckItem
        Me.btnFRM_HüftHose = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_Lycra = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_GOAQ = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_H13 = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_BFAQ = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_Darwin = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_Polyester = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_Beauty = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_Wonder = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAT_extra = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_A = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_D = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_G = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_B = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_E = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_ = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_C = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_F = New DevExpress.XtraBars.BarCheckItem
        Me.btnCUP_NO = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_34 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_46 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_S = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_36 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_48 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_M = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_38 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_50 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_L = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_40 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_52 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_54 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_42 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_44 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_XXL = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_56 = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_XL = New DevExpress.XtraBars.BarCheckItem
        Me.btnSIZ_3XL = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Albrecht = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Dirauf = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Duschner = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Linhardt = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Pachelbel = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Poser = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Rauch = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Reißig = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Schlinger = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Schliwa = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Wachter = New DevExpress.XtraBars.BarCheckItem
        Me.btnSCM_Weinberger = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_TXTsearch = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Fontsize = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Autofilter = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Liste = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Adresse = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Black = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Yellow = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Green = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_White = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Brown = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Turquoise = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Blue = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Red = New DevExpress.XtraBars.BarCheckItem
        Me.btnCOL_Multi = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Titel = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Uni = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Bunt = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Animal = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Maritim = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_SWeiss = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Ethno = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Paisley = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Karo = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Streifen = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Blumen = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Tupfen = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Struktur = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Allover = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Platzierung = New DevExpress.XtraBars.BarCheckItem
        Me.btnLIT_1 = New DevExpress.XtraBars.BarCheckItem
        Me.btnLIT_2 = New DevExpress.XtraBars.BarCheckItem
        Me.btnTOP_10 = New DevExpress.XtraBars.BarCheckItem
        Me.btnTOP_50 = New DevExpress.XtraBars.BarCheckItem
        Me.btnTOP_Flyer = New DevExpress.XtraBars.BarCheckItem
        Me.btnBZG_HW = New DevExpress.XtraBars.BarCheckItem
        Me.btnBZG_Lohn = New DevExpress.XtraBars.BarCheckItem
        Me.btnBZG_Direkt = New DevExpress.XtraBars.BarCheckItem
        Me.btnSON_NOS = New DevExpress.XtraBars.BarCheckItem
        Me.btn_SON_Weiterläufer = New DevExpress.XtraBars.BarCheckItem
        Me.btnSON_NoWLNOS = New DevExpress.XtraBars.BarCheckItem
        Me.btnSPZ_Beautyform = New DevExpress.XtraBars.BarCheckItem
        Me.btnSPZ_CaB = New DevExpress.XtraBars.BarCheckItem
        Me.btnSPZ_Diamonds = New DevExpress.XtraBars.BarCheckItem
        Me.btnSPZ_Maternity = New DevExpress.XtraBars.BarCheckItem
        Me.btnSPZ_Mastectomy = New DevExpress.XtraBars.BarCheckItem
        Me.btnSPZ_Corsagen = New DevExpress.XtraBars.BarCheckItem
        Me.btnFilterReset = New DevExpress.XtraBars.BarButtonItem
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem
        Me.btnAE_ab_0 = New DevExpress.XtraBars.BarCheckItem
        Me.btnGoogleMap = New DevExpress.XtraBars.BarCheckItem
        Me.btnGoogleHybridMap = New DevExpress.XtraBars.BarCheckItem
        Me.btnBingHybridMap = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_bis_1000 = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_ab_1 = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAR_2 = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAR_1 = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAR_3 = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAR_4 = New DevExpress.XtraBars.BarCheckItem
        Me.btnMAR_5 = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_ab_5 = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_ab_10 = New DevExpress.XtraBars.BarCheckItem
        Me.btnDEU_Thüringen = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_LJ_LE_VJ = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_LJ_GT_VJ = New DevExpress.XtraBars.BarCheckItem
        Me.btnMahnkunden = New DevExpress.XtraBars.BarCheckItem
        Me.btnB2B = New DevExpress.XtraBars.BarCheckItem
        Me.btnRechnungPDF = New DevExpress.XtraBars.BarCheckItem
        Me.btnSOPO = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem
        Me.btnEDI = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_Kinder = New DevExpress.XtraBars.BarCheckItem
        Me.btnDEU_SchleswigHolstein = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_Neukunden = New DevExpress.XtraBars.BarCheckItem
        Me.btnWiederbesteller = New DevExpress.XtraBars.BarCheckItem
        Me.btnPRIO20 = New DevExpress.XtraBars.BarCheckItem
        Me.btnPRIO10 = New DevExpress.XtraBars.BarCheckItem
        Me.btnPRIO30 = New DevExpress.XtraBars.BarCheckItem
        Me.btnPRIO40 = New DevExpress.XtraBars.BarCheckItem
        Me.btnPRIO50 = New DevExpress.XtraBars.BarCheckItem
        Me.btnPRIO99 = New DevExpress.XtraBars.BarCheckItem
        Me.btnDirekt = New DevExpress.XtraBars.BarCheckItem
        Me.btnNoB2B = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_ohne = New DevExpress.XtraBars.BarCheckItem
        Me.btnGEOohne = New DevExpress.XtraBars.BarCheckItem
        Me.bntNoNOS = New DevExpress.XtraBars.BarCheckItem
        Me.btnNOS2 = New DevExpress.XtraBars.BarCheckItem
        Me.btnAE_LJVJ0 = New DevExpress.XtraBars.BarCheckItem
        Me.btnZoomOut = New DevExpress.XtraBars.BarButtonItem
        Me.btnZoomIn = New DevExpress.XtraBars.BarButtonItem
        Me.btnLND_DE = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_AT = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_NL = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_CH = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_BE = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_IT = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_FR = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_ES = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_CA = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_MM = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_BEA = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_FI = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_SE = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_DK = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_NO = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_AU = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_Ausland = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_MAS = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_Strand1 = New DevExpress.XtraBars.BarCheckItem
        Me.btnPGR_12C = New DevExpress.XtraBars.BarCheckItem
        Me.btnOPT_Refresh = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_GB = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_PL = New DevExpress.XtraBars.BarCheckItem
        Me.btnLND_CZ = New DevExpress.XtraBars.BarCheckItem
        Me.txtEAN = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.pagSuche = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.grpOptionen = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.grpGEOMAP = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.grpMerkmale = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.grpAE_Vergleich = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.grpAE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.grpPGR = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.pagFilter = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.rpgPBR = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.rpgEAN = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.rpgLND = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.rpgUVTR = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.MainMap = New GMap.NET.WindowsForms.GMapControl
        Me.dgKundenliste = New DevExpress.XtraGrid.GridControl
        Me.DsKunde1 = New AIS.dsKunden
        Me.vwKundenliste = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDKDN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDSTR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDSTATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDORT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAI_1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAI_2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAI_3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAI_4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAI_5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLJOFFENMNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLJOFFENEUR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLJ_ALQ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVJOFFENMNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVJOFFENEUR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVJ_ALQ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNOS_ANT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUL_ANT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKFOFFEN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKBANZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKBLASTDAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKFLMAHNDAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKFMAHNST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPBR_1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPBR_2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPBR_3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPBR_4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPBR_5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKPANSPR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKPTEL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDEMAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDRCHEMAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKDWWW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.tabKunde = New DevExpress.XtraTab.XtraTabControl
        Me.tabListe = New DevExpress.XtraTab.XtraTabPage
        Me.tabMap = New DevExpress.XtraTab.XtraTabPage
        Me.btnOPT_Bild = New DevExpress.XtraBars.BarCheckItem
        CType(Me.DsPDM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribKundenliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgKundenliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKunde1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwKundenliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabKunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKunde.SuspendLayout()
        Me.tabListe.SuspendLayout()
        Me.tabMap.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsPDM1
        '
        Me.DsPDM1.DataSetName = "dsPDM"
        Me.DsPDM1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ribKundenliste
        '
        Me.ribKundenliste.ExpandCollapseItem.Id = 0
        Me.ribKundenliste.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribKundenliste.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribKundenliste.ExpandCollapseItem, Me.btnPGR_Bikini, Me.btnPGR_Anzug, Me.btnPGR_Strand, Me.btnFKT_ohneSchale, Me.btnTEIARB, Me.btnPGR_Tankini, Me.btnDelete, Me.btnPGR_Herren, Me.btnFKT_Bügel, Me.btnFKT_BügelSchale, Me.btnFKT_mitSchale, Me.btnFKT_Prothesen, Me.btnFKT_Corsagen, Me.btnFRM_StrandHerren, Me.btnFRM_SchaleHeraus, Me.btnFRM_Bandeau, Me.btnFRM_normaleHO, Me.btnFRM_TaillienHose, Me.btnFRM_HüftHose, Me.btnMAT_Lycra, Me.btnMAT_GOAQ, Me.btnMAT_H13, Me.btnMAT_BFAQ, Me.btnMAT_Darwin, Me.btnMAT_Polyester, Me.btnMAT_Beauty, Me.btnMAT_Wonder, Me.btnMAT_extra, Me.btnCUP_A, Me.btnCUP_D, Me.btnCUP_G, Me.btnCUP_B, Me.btnCUP_E, Me.btnCUP_, Me.btnCUP_C, Me.btnCUP_F, Me.btnCUP_NO, Me.btnSIZ_34, Me.btnSIZ_46, Me.btnSIZ_S, Me.btnSIZ_36, Me.btnSIZ_48, Me.btnSIZ_M, Me.btnSIZ_38, Me.btnSIZ_50, Me.btnSIZ_L, Me.btnSIZ_40, Me.btnSIZ_52, Me.btnSIZ_54, Me.btnSIZ_42, Me.btnSIZ_44, Me.btnSIZ_XXL, Me.btnSIZ_56, Me.btnSIZ_XL, Me.btnSIZ_3XL, Me.btnSCM_Albrecht, Me.btnSCM_Dirauf, Me.btnSCM_Duschner, Me.btnSCM_Linhardt, Me.btnSCM_Pachelbel, Me.btnSCM_Poser, Me.btnSCM_Rauch, Me.btnSCM_Reißig, Me.btnSCM_Schlinger, Me.btnSCM_Schliwa, Me.btnSCM_Wachter, Me.btnSCM_Weinberger, Me.btnOPT_TXTsearch, Me.btnOPT_Fontsize, Me.btnOPT_Autofilter, Me.btnOPT_Liste, Me.btnOPT_Adresse, Me.btnCOL_Black, Me.btnCOL_Yellow, Me.btnCOL_Green, Me.btnCOL_White, Me.btnCOL_Brown, Me.btnCOL_Turquoise, Me.btnCOL_Blue, Me.btnCOL_Red, Me.btnCOL_Multi, Me.btnOPT_Titel, Me.btnOPT_Uni, Me.btnOPT_Bunt, Me.btnOPT_Animal, Me.btnOPT_Maritim, Me.btnOPT_SWeiss, Me.btnOPT_Ethno, Me.btnOPT_Paisley, Me.btnOPT_Karo, Me.btnOPT_Streifen, Me.btnOPT_Blumen, Me.btnOPT_Tupfen, Me.btnOPT_Struktur, Me.btnOPT_Allover, Me.btnOPT_Platzierung, Me.btnLIT_1, Me.btnLIT_2, Me.btnTOP_10, Me.btnTOP_50, Me.btnTOP_Flyer, Me.btnBZG_HW, Me.btnBZG_Lohn, Me.btnBZG_Direkt, Me.btnSON_NOS, Me.btn_SON_Weiterläufer, Me.btnSON_NoWLNOS, Me.btnSPZ_Beautyform, Me.btnSPZ_CaB, Me.btnSPZ_Diamonds, Me.btnSPZ_Maternity, Me.btnSPZ_Mastectomy, Me.btnSPZ_Corsagen, Me.btnFilterReset, Me.BarToggleSwitchItem1, Me.btnAE_ab_0, Me.btnGoogleMap, Me.btnGoogleHybridMap, Me.btnBingHybridMap, Me.btnAE_bis_1000, Me.btnAE_ab_1, Me.btnMAR_2, Me.btnMAR_1, Me.btnMAR_3, Me.btnMAR_4, Me.btnMAR_5, Me.btnAE_ab_5, Me.btnAE_ab_10, Me.btnDEU_Thüringen, Me.btnAE_LJ_LE_VJ, Me.btnAE_LJ_GT_VJ, Me.btnMahnkunden, Me.btnB2B, Me.btnRechnungPDF, Me.btnSOPO, Me.BarCheckItem2, Me.btnEDI, Me.btnPGR_Kinder, Me.btnDEU_SchleswigHolstein, Me.btnAE_Neukunden, Me.btnWiederbesteller, Me.btnPRIO20, Me.btnPRIO10, Me.btnPRIO30, Me.btnPRIO40, Me.btnPRIO50, Me.btnPRIO99, Me.btnDirekt, Me.btnNoB2B, Me.btnAE_ohne, Me.btnGEOohne, Me.bntNoNOS, Me.btnNOS2, Me.btnAE_LJVJ0, Me.btnZoomOut, Me.btnZoomIn, Me.btnLND_DE, Me.btnLND_AT, Me.btnLND_NL, Me.btnLND_CH, Me.btnLND_BE, Me.btnLND_IT, Me.btnLND_FR, Me.btnLND_ES, Me.btnLND_CA, Me.btnPGR_MM, Me.btnPGR_BEA, Me.btnLND_FI, Me.btnLND_SE, Me.btnLND_DK, Me.btnLND_NO, Me.btnLND_AU, Me.btnLND_Ausland, Me.btnPGR_MAS, Me.btnPGR_Strand1, Me.btnPGR_12C, Me.btnOPT_Refresh, Me.btnLND_GB, Me.btnLND_PL, Me.btnLND_CZ, Me.txtEAN})
        Me.ribKundenliste.Location = New System.Drawing.Point(0, 0)
        Me.ribKundenliste.MaxItemId = 111
        Me.ribKundenliste.Name = "ribKundenliste"
        Me.ribKundenliste.PageHeaderItemLinks.Add(Me.btnFilterReset)
        Me.ribKundenliste.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pagSuche, Me.pagFilter})
        Me.ribKundenliste.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.ribKundenliste.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribKundenliste.Size = New System.Drawing.Size(1720, 129)
        Me.ribKundenliste.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPGR_Bikini
        '
        Me.btnPGR_Bikini.Caption = "Bikini"
        Me.btnPGR_Bikini.Id = 1
        Me.btnPGR_Bikini.Name = "btnPGR_Bikini"
        Me.btnPGR_Bikini.Tag = "AGTAGT>=100 and AGTAGT<=199"
        '
        'btnPGR_Anzug
        '
        Me.btnPGR_Anzug.Caption = "Anzug"
        Me.btnPGR_Anzug.Id = 2
        Me.btnPGR_Anzug.Name = "btnPGR_Anzug"
        Me.btnPGR_Anzug.Tag = "AGTAGT>=200 and AGTAGT<=299"
        '
        'btnPGR_Strand
        '
        Me.btnPGR_Strand.Caption = "Strand"
        Me.btnPGR_Strand.Id = 3
        Me.btnPGR_Strand.Name = "btnPGR_Strand"
        Me.btnPGR_Strand.Tag = "AGTAGT>=300 and AGTAGT<=399"
        '
        'btnFKT_ohneSchale
        '
        Me.btnFKT_ohneSchale.Caption = "ohne Schale"
        Me.btnFKT_ohneSchale.Id = 4
        Me.btnFKT_ohneSchale.Name = "btnFKT_ohneSchale"
        Me.btnFKT_ohneSchale.Tag = "substring(SCHSCH,2,1)='1'"
        '
        'btnTEIARB
        '
        Me.btnTEIARB.Caption = "Schnittmach."
        Me.btnTEIARB.Edit = Nothing
        Me.btnTEIARB.Id = 5
        Me.btnTEIARB.Name = "btnTEIARB"
        Me.btnTEIARB.Tag = "SCMNAM"
        '
        'btnPGR_Tankini
        '
        Me.btnPGR_Tankini.Caption = "Tankini"
        Me.btnPGR_Tankini.Id = 6
        Me.btnPGR_Tankini.Name = "btnPGR_Tankini"
        Me.btnPGR_Tankini.Tag = "AGTAGT>=600 and AGTAGT<=699"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Deutschland"
        Me.btnDelete.Id = 7
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Tag = "KDLND='DE' "
        '
        'btnPGR_Herren
        '
        Me.btnPGR_Herren.Caption = "Herren"
        Me.btnPGR_Herren.Id = 8
        Me.btnPGR_Herren.Name = "btnPGR_Herren"
        Me.btnPGR_Herren.Tag = "AGTAGT>=500 and AGTAGT<=599"
        '
        'btnFKT_Bügel
        '
        Me.btnFKT_Bügel.Caption = "Bügel"
        Me.btnFKT_Bügel.Id = 12
        Me.btnFKT_Bügel.Name = "btnFKT_Bügel"
        Me.btnFKT_Bügel.Tag = "substring(SCHSCH,2,1)='7'"
        '
        'btnFKT_BügelSchale
        '
        Me.btnFKT_BügelSchale.Caption = "Bügel+Schale"
        Me.btnFKT_BügelSchale.Id = 13
        Me.btnFKT_BügelSchale.Name = "btnFKT_BügelSchale"
        Me.btnFKT_BügelSchale.Tag = "substring(SCHSCH,2,1)='8'"
        '
        'btnFKT_mitSchale
        '
        Me.btnFKT_mitSchale.Caption = "mit Schale"
        Me.btnFKT_mitSchale.Id = 14
        Me.btnFKT_mitSchale.Name = "btnFKT_mitSchale"
        Me.btnFKT_mitSchale.Tag = "substring(SCHSCH,2,1)='2'"
        '
        'btnFKT_Prothesen
        '
        Me.btnFKT_Prothesen.Caption = "Prothesen"
        Me.btnFKT_Prothesen.Id = 15
        Me.btnFKT_Prothesen.Name = "btnFKT_Prothesen"
        Me.btnFKT_Prothesen.Tag = "substring(SCHSCH,2,1)='6'"
        '
        'btnFKT_Corsagen
        '
        Me.btnFKT_Corsagen.Caption = "Corsagen"
        Me.btnFKT_Corsagen.Id = 16
        Me.btnFKT_Corsagen.Name = "btnFKT_Corsagen"
        Me.btnFKT_Corsagen.Tag = "substring(SCHSCH,2,1)='3'"
        '
        'btnFRM_StrandHerren
        '
        Me.btnFRM_StrandHerren.Caption = "Strand/Herren"
        Me.btnFRM_StrandHerren.Id = 17
        Me.btnFRM_StrandHerren.Name = "btnFRM_StrandHerren"
        Me.btnFRM_StrandHerren.Tag = "substring(SCHSCH,3,1)='0'"
        '
        'btnFRM_SchaleHeraus
        '
        Me.btnFRM_SchaleHeraus.Caption = "Schale herausn."
        Me.btnFRM_SchaleHeraus.Id = 18
        Me.btnFRM_SchaleHeraus.Name = "btnFRM_SchaleHeraus"
        Me.btnFRM_SchaleHeraus.Tag = "substring(SCHSCH,3,1)='1'"
        '
        'btnFRM_Bandeau
        '
        Me.btnFRM_Bandeau.Caption = "Bandeau"
        Me.btnFRM_Bandeau.Id = 19
        Me.btnFRM_Bandeau.Name = "btnFRM_Bandeau"
        Me.btnFRM_Bandeau.Tag = "substring(SCHSCH,3,1)='9'"
        '
        'btnFRM_normaleHO
        '
        Me.btnFRM_normaleHO.Caption = "normale HO"
        Me.btnFRM_normaleHO.Id = 20
        Me.btnFRM_normaleHO.Name = "btnFRM_normaleHO"
        Me.btnFRM_normaleHO.Tag = "substring(SCHSCH,3,1)='N'"
        '
        'btnFRM_TaillienHose
        '
        Me.btnFRM_TaillienHose.Caption = "Taillien Hose"
        Me.btnFRM_TaillienHose.Id = 21
        Me.btnFRM_TaillienHose.Name = "btnFRM_TaillienHose"
        Me.btnFRM_TaillienHose.Tag = "substring(SCHSCH,3,1)='T'"
        '
        'btnFRM_HüftHose
        '
        Me.btnFRM_HüftHose.Caption = "Hüft Hose"
        Me.btnFRM_HüftHose.Id = 22
        Me.btnFRM_HüftHose.Name = "btnFRM_HüftHose"
        Me.btnFRM_HüftHose.Tag = "substring(SCHSCH,3,1)='H'"
        '
        'btnMAT_Lycra
        '
        Me.btnMAT_Lycra.AllowAllUp = True
        Me.btnMAT_Lycra.Caption = "Lycra"
        Me.btnMAT_Lycra.GroupIndex = 1
        Me.btnMAT_Lycra.Id = 23
        Me.btnMAT_Lycra.Name = "btnMAT_Lycra"
        ToolTipTitleItem31.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem31.Appearance.Options.UseImage = True
        ToolTipTitleItem31.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipTitleItem31.Text = "LYCRA®"
        SuperToolTip24.Items.Add(ToolTipTitleItem31)
        Me.btnMAT_Lycra.SuperTip = SuperToolTip24
        Me.btnMAT_Lycra.Tag = resources.GetString("btnMAT_Lycra.Tag")
        '
        'btnMAT_GOAQ
        '
        Me.btnMAT_GOAQ.AllowAllUp = True
        Me.btnMAT_GOAQ.Caption = "GOAQ"
        Me.btnMAT_GOAQ.GroupIndex = 1
        Me.btnMAT_GOAQ.Id = 24
        Me.btnMAT_GOAQ.Name = "btnMAT_GOAQ"
        ToolTipTitleItem32.Appearance.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem32.Appearance.Options.UseImage = True
        ToolTipTitleItem32.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        ToolTipTitleItem32.Text = "GOAQ"
        SuperToolTip25.Items.Add(ToolTipTitleItem32)
        Me.btnMAT_GOAQ.SuperTip = SuperToolTip25
        Me.btnMAT_GOAQ.Tag = ""
        '
        'btnMAT_H13
        '
        Me.btnMAT_H13.AllowAllUp = True
        Me.btnMAT_H13.Caption = "H13"
        Me.btnMAT_H13.GroupIndex = 1
        Me.btnMAT_H13.Id = 25
        Me.btnMAT_H13.Name = "btnMAT_H13"
        ToolTipTitleItem33.Appearance.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        ToolTipTitleItem33.Appearance.Options.UseImage = True
        ToolTipTitleItem33.ImageOptions.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        ToolTipTitleItem33.Text = "H13"
        SuperToolTip26.Items.Add(ToolTipTitleItem33)
        Me.btnMAT_H13.SuperTip = SuperToolTip26
        Me.btnMAT_H13.Tag = ""
        '
        'btnMAT_BFAQ
        '
        Me.btnMAT_BFAQ.AllowAllUp = True
        Me.btnMAT_BFAQ.Caption = "BFAQ"
        Me.btnMAT_BFAQ.GroupIndex = 1
        Me.btnMAT_BFAQ.Id = 26
        Me.btnMAT_BFAQ.Name = "btnMAT_BFAQ"
        ToolTipTitleItem34.Appearance.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        ToolTipTitleItem34.Appearance.Options.UseImage = True
        ToolTipTitleItem34.ImageOptions.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        ToolTipTitleItem34.Text = "BFAQ"
        SuperToolTip27.Items.Add(ToolTipTitleItem34)
        Me.btnMAT_BFAQ.SuperTip = SuperToolTip27
        Me.btnMAT_BFAQ.Tag = ""
        '
        'btnMAT_Darwin
        '
        Me.btnMAT_Darwin.AllowAllUp = True
        Me.btnMAT_Darwin.Caption = "Darwin"
        Me.btnMAT_Darwin.GroupIndex = 1
        Me.btnMAT_Darwin.Id = 27
        Me.btnMAT_Darwin.Name = "btnMAT_Darwin"
        ToolTipTitleItem35.Appearance.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        ToolTipTitleItem35.Appearance.Options.UseImage = True
        ToolTipTitleItem35.ImageOptions.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        ToolTipTitleItem35.Text = "Darwin"
        SuperToolTip28.Items.Add(ToolTipTitleItem35)
        Me.btnMAT_Darwin.SuperTip = SuperToolTip28
        Me.btnMAT_Darwin.Tag = resources.GetString("btnMAT_Darwin.Tag")
        '
        'btnMAT_Polyester
        '
        Me.btnMAT_Polyester.AllowAllUp = True
        Me.btnMAT_Polyester.Caption = "Polyester"
        Me.btnMAT_Polyester.GroupIndex = 1
        Me.btnMAT_Polyester.Id = 28
        Me.btnMAT_Polyester.Name = "btnMAT_Polyester"
        ToolTipTitleItem36.Appearance.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        ToolTipTitleItem36.Appearance.Options.UseImage = True
        ToolTipTitleItem36.ImageOptions.Image = CType(resources.GetObject("resource.Image11"), System.Drawing.Image)
        ToolTipTitleItem36.Text = "Polyester"
        SuperToolTip29.Items.Add(ToolTipTitleItem36)
        Me.btnMAT_Polyester.SuperTip = SuperToolTip29
        Me.btnMAT_Polyester.Tag = ""
        '
        'btnMAT_Beauty
        '
        Me.btnMAT_Beauty.AllowAllUp = True
        Me.btnMAT_Beauty.Caption = "Beauty"
        Me.btnMAT_Beauty.GroupIndex = 1
        Me.btnMAT_Beauty.Id = 29
        Me.btnMAT_Beauty.Name = "btnMAT_Beauty"
        ToolTipTitleItem37.Appearance.Image = CType(resources.GetObject("resource.Image12"), System.Drawing.Image)
        ToolTipTitleItem37.Appearance.Options.UseImage = True
        ToolTipTitleItem37.ImageOptions.Image = CType(resources.GetObject("resource.Image13"), System.Drawing.Image)
        ToolTipTitleItem37.Text = "Beauty"
        SuperToolTip30.Items.Add(ToolTipTitleItem37)
        Me.btnMAT_Beauty.SuperTip = SuperToolTip30
        Me.btnMAT_Beauty.Tag = ""
        '
        'btnMAT_Wonder
        '
        Me.btnMAT_Wonder.AllowAllUp = True
        Me.btnMAT_Wonder.Caption = "Wonder"
        Me.btnMAT_Wonder.GroupIndex = 1
        Me.btnMAT_Wonder.Id = 30
        Me.btnMAT_Wonder.Name = "btnMAT_Wonder"
        ToolTipTitleItem38.Appearance.Image = CType(resources.GetObject("resource.Image14"), System.Drawing.Image)
        ToolTipTitleItem38.Appearance.Options.UseImage = True
        ToolTipTitleItem38.ImageOptions.Image = CType(resources.GetObject("resource.Image15"), System.Drawing.Image)
        ToolTipTitleItem38.Text = "Stevie"
        SuperToolTip31.Items.Add(ToolTipTitleItem38)
        Me.btnMAT_Wonder.SuperTip = SuperToolTip31
        Me.btnMAT_Wonder.Tag = ""
        '
        'btnMAT_extra
        '
        Me.btnMAT_extra.AllowAllUp = True
        Me.btnMAT_extra.Caption = "extra"
        Me.btnMAT_extra.GroupIndex = 1
        Me.btnMAT_extra.Id = 31
        Me.btnMAT_extra.Name = "btnMAT_extra"
        ToolTipTitleItem39.Appearance.Image = CType(resources.GetObject("resource.Image16"), System.Drawing.Image)
        ToolTipTitleItem39.Appearance.Options.UseImage = True
        ToolTipTitleItem39.ImageOptions.Image = CType(resources.GetObject("resource.Image17"), System.Drawing.Image)
        ToolTipTitleItem39.Text = "extra"
        SuperToolTip32.Items.Add(ToolTipTitleItem39)
        Me.btnMAT_extra.SuperTip = SuperToolTip32
        Me.btnMAT_extra.Tag = ""
        '
        'btnCUP_A
        '
        Me.btnCUP_A.Caption = "A"
        Me.btnCUP_A.Id = 32
        Me.btnCUP_A.Name = "btnCUP_A"
        ToolTipTitleItem40.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem40.Appearance.Options.UseImage = True
        ToolTipTitleItem40.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem40.Text = "A-Cup"
        SuperToolTip33.Items.Add(ToolTipTitleItem40)
        Me.btnCUP_A.SuperTip = SuperToolTip33
        Me.btnCUP_A.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%A%')"
        '
        'btnCUP_D
        '
        Me.btnCUP_D.Caption = "D"
        Me.btnCUP_D.Id = 33
        Me.btnCUP_D.Name = "btnCUP_D"
        ToolTipTitleItem41.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem41.Appearance.Options.UseImage = True
        ToolTipTitleItem41.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem41.Text = "D-Cup"
        SuperToolTip34.Items.Add(ToolTipTitleItem41)
        Me.btnCUP_D.SuperTip = SuperToolTip34
        Me.btnCUP_D.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%D%')"
        '
        'btnCUP_G
        '
        Me.btnCUP_G.Caption = "G"
        Me.btnCUP_G.Id = 34
        Me.btnCUP_G.Name = "btnCUP_G"
        ToolTipTitleItem42.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem42.Appearance.Options.UseImage = True
        ToolTipTitleItem42.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem42.Text = "G-Cup"
        SuperToolTip35.Items.Add(ToolTipTitleItem42)
        Me.btnCUP_G.SuperTip = SuperToolTip35
        Me.btnCUP_G.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%G%')"
        '
        'btnCUP_B
        '
        Me.btnCUP_B.Caption = " B"
        Me.btnCUP_B.Id = 35
        Me.btnCUP_B.Name = "btnCUP_B"
        ToolTipTitleItem43.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem43.Appearance.Options.UseImage = True
        ToolTipTitleItem43.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem43.Text = "B-Cup"
        SuperToolTip36.Items.Add(ToolTipTitleItem43)
        Me.btnCUP_B.SuperTip = SuperToolTip36
        Me.btnCUP_B.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%B%')"
        '
        'btnCUP_E
        '
        Me.btnCUP_E.Caption = " E"
        Me.btnCUP_E.Id = 36
        Me.btnCUP_E.Name = "btnCUP_E"
        ToolTipTitleItem44.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem44.Appearance.Options.UseImage = True
        ToolTipTitleItem44.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem44.Text = "E-Cup"
        SuperToolTip37.Items.Add(ToolTipTitleItem44)
        Me.btnCUP_E.SuperTip = SuperToolTip37
        Me.btnCUP_E.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%E%')"
        '
        'btnCUP_
        '
        Me.btnCUP_.Caption = " H"
        Me.btnCUP_.Id = 37
        Me.btnCUP_.Name = "btnCUP_"
        ToolTipTitleItem45.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem45.Appearance.Options.UseImage = True
        ToolTipTitleItem45.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem45.Text = "H-Cup"
        SuperToolTip38.Items.Add(ToolTipTitleItem45)
        Me.btnCUP_.SuperTip = SuperToolTip38
        Me.btnCUP_.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%H%')"
        '
        'btnCUP_C
        '
        Me.btnCUP_C.Caption = " C"
        Me.btnCUP_C.Id = 38
        Me.btnCUP_C.Name = "btnCUP_C"
        ToolTipTitleItem46.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem46.Appearance.Options.UseImage = True
        ToolTipTitleItem46.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem46.Text = "C-Cup"
        SuperToolTip39.Items.Add(ToolTipTitleItem46)
        Me.btnCUP_C.SuperTip = SuperToolTip39
        Me.btnCUP_C.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%C%')"
        '
        'btnCUP_F
        '
        Me.btnCUP_F.Caption = " F"
        Me.btnCUP_F.Id = 39
        Me.btnCUP_F.Name = "btnCUP_F"
        ToolTipTitleItem47.Appearance.Image = My.Resources.Resources.Cup
        ToolTipTitleItem47.Appearance.Options.UseImage = True
        ToolTipTitleItem47.ImageOptions.Image = My.Resources.Resources.Cup
        ToolTipTitleItem47.Text = "F-Cup"
        SuperToolTip40.Items.Add(ToolTipTitleItem47)
        Me.btnCUP_F.SuperTip = SuperToolTip40
        Me.btnCUP_F.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%F%')"
        '
        'btnCUP_NO
        '
        Me.btnCUP_NO.Id = 41
        Me.btnCUP_NO.ImageOptions.Image = CType(resources.GetObject("btnCUP_NO.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCUP_NO.Name = "btnCUP_NO"
        ToolTipTitleItem48.Appearance.Image = CType(resources.GetObject("resource.Image18"), System.Drawing.Image)
        ToolTipTitleItem48.Appearance.Options.UseImage = True
        ToolTipTitleItem48.ImageOptions.Image = CType(resources.GetObject("resource.Image19"), System.Drawing.Image)
        ToolTipTitleItem48.Text = "ohne" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Cup"
        SuperToolTip41.Items.Add(ToolTipTitleItem48)
        Me.btnCUP_NO.SuperTip = SuperToolTip41
        Me.btnCUP_NO.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GRSLFD not in (12,13" & _
            ",14,15,16,17,18,19,25,26,27,52,53,54,55,56,57,62,63,64,65,66,67))"
        '
        'btnSIZ_34
        '
        Me.btnSIZ_34.Caption = "34"
        Me.btnSIZ_34.Id = 42
        Me.btnSIZ_34.Name = "btnSIZ_34"
        ToolTipTitleItem49.Appearance.Image = CType(resources.GetObject("resource.Image20"), System.Drawing.Image)
        ToolTipTitleItem49.Appearance.Options.UseImage = True
        ToolTipTitleItem49.ImageOptions.Image = CType(resources.GetObject("resource.Image21"), System.Drawing.Image)
        ToolTipTitleItem49.Text = "32 -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "34"
        SuperToolTip42.Items.Add(ToolTipTitleItem49)
        Me.btnSIZ_34.SuperTip = SuperToolTip42
        Me.btnSIZ_34.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and (GGRGRO like '%3" & _
            "2%' or GGRGRO like '%34%'))"
        '
        'btnSIZ_46
        '
        Me.btnSIZ_46.Caption = "46"
        Me.btnSIZ_46.Id = 43
        Me.btnSIZ_46.Name = "btnSIZ_46"
        ToolTipTitleItem50.Appearance.Image = CType(resources.GetObject("resource.Image22"), System.Drawing.Image)
        ToolTipTitleItem50.Appearance.Options.UseImage = True
        ToolTipTitleItem50.ImageOptions.Image = CType(resources.GetObject("resource.Image23"), System.Drawing.Image)
        ToolTipTitleItem50.Text = "46"
        SuperToolTip43.Items.Add(ToolTipTitleItem50)
        Me.btnSIZ_46.SuperTip = SuperToolTip43
        Me.btnSIZ_46.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%46" & _
            "%')"
        '
        'btnSIZ_S
        '
        Me.btnSIZ_S.Caption = " S"
        Me.btnSIZ_S.Id = 44
        Me.btnSIZ_S.Name = "btnSIZ_S"
        ToolTipTitleItem51.Appearance.Image = CType(resources.GetObject("resource.Image24"), System.Drawing.Image)
        ToolTipTitleItem51.Appearance.Options.UseImage = True
        ToolTipTitleItem51.ImageOptions.Image = CType(resources.GetObject("resource.Image25"), System.Drawing.Image)
        ToolTipTitleItem51.Text = "XXS -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Small"
        SuperToolTip44.Items.Add(ToolTipTitleItem51)
        Me.btnSIZ_S.SuperTip = SuperToolTip44
        Me.btnSIZ_S.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and (GGRGRO like '%S " & _
            "  %' or GGRGRO like '%XS  %' or GGRGRO like '%XXS %'))"
        '
        'btnSIZ_36
        '
        Me.btnSIZ_36.Caption = "36"
        Me.btnSIZ_36.Id = 45
        Me.btnSIZ_36.Name = "btnSIZ_36"
        ToolTipTitleItem52.Appearance.Image = CType(resources.GetObject("resource.Image26"), System.Drawing.Image)
        ToolTipTitleItem52.Appearance.Options.UseImage = True
        ToolTipTitleItem52.ImageOptions.Image = CType(resources.GetObject("resource.Image27"), System.Drawing.Image)
        ToolTipTitleItem52.Text = "36"
        SuperToolTip45.Items.Add(ToolTipTitleItem52)
        Me.btnSIZ_36.SuperTip = SuperToolTip45
        Me.btnSIZ_36.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%36" & _
            "%')"
        '
        'btnSIZ_48
        '
        Me.btnSIZ_48.Caption = "48"
        Me.btnSIZ_48.Id = 46

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
End Namespace
