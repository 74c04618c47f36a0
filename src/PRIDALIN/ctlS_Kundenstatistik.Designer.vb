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
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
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
        Me.btnSIZ_48.Name = "btnSIZ_48"
        ToolTipTitleItem53.Appearance.Image = CType(resources.GetObject("resource.Image28"), System.Drawing.Image)
        ToolTipTitleItem53.Appearance.Options.UseImage = True
        ToolTipTitleItem53.ImageOptions.Image = CType(resources.GetObject("resource.Image29"), System.Drawing.Image)
        ToolTipTitleItem53.Text = "48"
        SuperToolTip46.Items.Add(ToolTipTitleItem53)
        Me.btnSIZ_48.SuperTip = SuperToolTip46
        Me.btnSIZ_48.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%48" & _
            "%')"
        '
        'btnSIZ_M
        '
        Me.btnSIZ_M.Caption = " M"
        Me.btnSIZ_M.Id = 47
        Me.btnSIZ_M.Name = "btnSIZ_M"
        ToolTipTitleItem54.Appearance.Image = CType(resources.GetObject("resource.Image30"), System.Drawing.Image)
        ToolTipTitleItem54.Appearance.Options.UseImage = True
        ToolTipTitleItem54.ImageOptions.Image = CType(resources.GetObject("resource.Image31"), System.Drawing.Image)
        ToolTipTitleItem54.Text = "M"
        SuperToolTip47.Items.Add(ToolTipTitleItem54)
        Me.btnSIZ_M.SuperTip = SuperToolTip47
        Me.btnSIZ_M.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%M %" & _
            "')"
        '
        'btnSIZ_38
        '
        Me.btnSIZ_38.Caption = "38/40"
        Me.btnSIZ_38.Id = 48
        Me.btnSIZ_38.Name = "btnSIZ_38"
        ToolTipTitleItem55.Appearance.Image = CType(resources.GetObject("resource.Image32"), System.Drawing.Image)
        ToolTipTitleItem55.Appearance.Options.UseImage = True
        ToolTipTitleItem55.ImageOptions.Image = CType(resources.GetObject("resource.Image33"), System.Drawing.Image)
        ToolTipTitleItem55.Text = "38/40"
        SuperToolTip48.Items.Add(ToolTipTitleItem55)
        Me.btnSIZ_38.SuperTip = SuperToolTip48
        Me.btnSIZ_38.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and (GGRGRO like '%3" & _
            "8%' or GGRGRO like '%40%'))"
        '
        'btnSIZ_50
        '
        Me.btnSIZ_50.Caption = "50"
        Me.btnSIZ_50.Id = 49
        Me.btnSIZ_50.Name = "btnSIZ_50"
        ToolTipTitleItem56.Appearance.Image = CType(resources.GetObject("resource.Image34"), System.Drawing.Image)
        ToolTipTitleItem56.Appearance.Options.UseImage = True
        ToolTipTitleItem56.ImageOptions.Image = CType(resources.GetObject("resource.Image35"), System.Drawing.Image)
        ToolTipTitleItem56.Text = "50"
        SuperToolTip49.Items.Add(ToolTipTitleItem56)
        Me.btnSIZ_50.SuperTip = SuperToolTip49
        Me.btnSIZ_50.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%50" & _
            "%')"
        '
        'btnSIZ_L
        '
        Me.btnSIZ_L.Caption = " L"
        Me.btnSIZ_L.Id = 50
        Me.btnSIZ_L.Name = "btnSIZ_L"
        '
        'btnSIZ_40
        '
        Me.btnSIZ_40.Caption = "40"
        Me.btnSIZ_40.Id = 51
        Me.btnSIZ_40.Name = "btnSIZ_40"
        '
        'btnSIZ_52
        '
        Me.btnSIZ_52.Caption = "52"
        Me.btnSIZ_52.Id = 52
        Me.btnSIZ_52.Name = "btnSIZ_52"
        '
        'btnSIZ_54
        '
        Me.btnSIZ_54.Caption = "54"
        Me.btnSIZ_54.Id = 53
        Me.btnSIZ_54.Name = "btnSIZ_54"
        '
        'btnSIZ_42
        '
        Me.btnSIZ_42.Caption = "42"
        Me.btnSIZ_42.Id = 54
        Me.btnSIZ_42.Name = "btnSIZ_42"
        '
        'btnSIZ_44
        '
        Me.btnSIZ_44.Caption = "44"
        Me.btnSIZ_44.Id = 55
        Me.btnSIZ_44.Name = "btnSIZ_44"
        '
        'btnSIZ_XXL
        '
        Me.btnSIZ_XXL.Caption = "XXL"
        Me.btnSIZ_XXL.Id = 56
        Me.btnSIZ_XXL.Name = "btnSIZ_XXL"
        '
        'btnSIZ_56
        '
        Me.btnSIZ_56.Caption = "56"
        Me.btnSIZ_56.Id = 57
        Me.btnSIZ_56.Name = "btnSIZ_56"
        '
        'btnSIZ_XL
        '
        Me.btnSIZ_XL.Caption = "XL"
        Me.btnSIZ_XL.Id = 58
        Me.btnSIZ_XL.Name = "btnSIZ_XL"
        '
        'btnSIZ_3XL
        '
        Me.btnSIZ_3XL.Caption = "3XL"
        Me.btnSIZ_3XL.Id = 59
        Me.btnSIZ_3XL.Name = "btnSIZ_3XL"
        '
        'btnSCM_Albrecht
        '
        Me.btnSCM_Albrecht.Caption = "Amsel"
        Me.btnSCM_Albrecht.Id = 60
        Me.btnSCM_Albrecht.Name = "btnSCM_Albrecht"
        Me.btnSCM_Albrecht.Tag = "SCMSCM='002'"
        '
        'btnSCM_Dirauf
        '
        Me.btnSCM_Dirauf.Caption = "Birkner"
        Me.btnSCM_Dirauf.Id = 61
        Me.btnSCM_Dirauf.Name = "btnSCM_Dirauf"
        Me.btnSCM_Dirauf.Tag = "SCMSCM='003'"
        '
        'btnSCM_Duschner
        '
        Me.btnSCM_Duschner.Caption = "Cedernholz"
        Me.btnSCM_Duschner.Id = 62
        Me.btnSCM_Duschner.Name = "btnSCM_Duschner"
        Me.btnSCM_Duschner.Tag = "SCMSCM='005'"
        '
        'btnSCM_Linhardt
        '
        Me.btnSCM_Linhardt.Caption = "Dornfeld"
        Me.btnSCM_Linhardt.Id = 63
        Me.btnSCM_Linhardt.Name = "btnSCM_Linhardt"
        Me.btnSCM_Linhardt.Tag = "SCMSCM='007'"
        '
        'btnSCM_Pachelbel
        '
        Me.btnSCM_Pachelbel.Caption = "Eichler"
        Me.btnSCM_Pachelbel.Id = 64
        Me.btnSCM_Pachelbel.Name = "btnSCM_Pachelbel"
        Me.btnSCM_Pachelbel.Tag = "SCMSCM='010'"
        '
        'btnSCM_Poser
        '
        Me.btnSCM_Poser.Caption = "Finkbeiner"
        Me.btnSCM_Poser.Id = 65
        Me.btnSCM_Poser.Name = "btnSCM_Poser"
        Me.btnSCM_Poser.Tag = "SCMSCM='011'"
        '
        'btnSCM_Rauch
        '
        Me.btnSCM_Rauch.Caption = "Gräser"
        Me.btnSCM_Rauch.Id = 66
        Me.btnSCM_Rauch.Name = "btnSCM_Rauch"
        Me.btnSCM_Rauch.Tag = "SCMSCM='013'"
        '
        'btnSCM_Reißig
        '
        Me.btnSCM_Reißig.Caption = "Holmberg"
        Me.btnSCM_Reißig.Id = 67
        Me.btnSCM_Reißig.Name = "btnSCM_Reißig"
        Me.btnSCM_Reißig.Tag = "SCMSCM='014'"
        '
        'btnSCM_Schlinger
        '
        Me.btnSCM_Schlinger.Caption = "Imhof"
        Me.btnSCM_Schlinger.Id = 68
        Me.btnSCM_Schlinger.Name = "btnSCM_Schlinger"
        Me.btnSCM_Schlinger.Tag = "SCMSCM='016'"
        '
        'btnSCM_Schliwa
        '
        Me.btnSCM_Schliwa.Caption = "Jungblut"
        Me.btnSCM_Schliwa.Id = 69
        Me.btnSCM_Schliwa.Name = "btnSCM_Schliwa"
        Me.btnSCM_Schliwa.Tag = "SCMSCM='015'"
        '
        'btnSCM_Wachter
        '
        Me.btnSCM_Wachter.Caption = "Kestner"
        Me.btnSCM_Wachter.Id = 70
        Me.btnSCM_Wachter.Name = "btnSCM_Wachter"
        Me.btnSCM_Wachter.Tag = "SCMSCM='020'"
        '
        'btnSCM_Weinberger
        '
        Me.btnSCM_Weinberger.Caption = "Lindemann"
        Me.btnSCM_Weinberger.Id = 71
        Me.btnSCM_Weinberger.Name = "btnSCM_Weinberger"
        Me.btnSCM_Weinberger.Tag = "SCMSCM='022'"
        '
        'btnOPT_TXTsearch
        '
        Me.btnOPT_TXTsearch.Caption = "nach Namen filtern"
        Me.btnOPT_TXTsearch.Id = 72
        Me.btnOPT_TXTsearch.Name = "btnOPT_TXTsearch"
        '
        'btnOPT_Fontsize
        '
        Me.btnOPT_Fontsize.Caption = "Schriftgroesse"
        Me.btnOPT_Fontsize.Id = 73
        Me.btnOPT_Fontsize.Name = "btnOPT_Fontsize"
        '
        'btnOPT_Autofilter
        '
        Me.btnOPT_Autofilter.Caption = "Autofilter"
        Me.btnOPT_Autofilter.Checked = True
        Me.btnOPT_Autofilter.Id = 74
        Me.btnOPT_Autofilter.Name = "btnOPT_Autofilter"
        Me.btnOPT_Autofilter.Tag = "AUTOFILTER"
        '
        'btnOPT_Liste
        '
        Me.btnOPT_Liste.Caption = "Liste"
        Me.btnOPT_Liste.Id = 76
        Me.btnOPT_Liste.Name = "btnOPT_Liste"
        '
        'btnOPT_Adresse
        '
        Me.btnOPT_Adresse.Caption = "Adresse"
        Me.btnOPT_Adresse.Id = 95
        Me.btnOPT_Adresse.Name = "btnOPT_Adresse"
        '
        'btnCOL_Black
        '
        Me.btnCOL_Black.Caption = "Schwarz"
        Me.btnCOL_Black.Id = 77
        Me.btnCOL_Black.Name = "btnCOL_Black"
        '
        'btnCOL_Yellow
        '
        Me.btnCOL_Yellow.Caption = "Gelb"
        Me.btnCOL_Yellow.Id = 78
        Me.btnCOL_Yellow.Name = "btnCOL_Yellow"
        '
        'btnCOL_Green
        '
        Me.btnCOL_Green.Caption = "Grün"
        Me.btnCOL_Green.Id = 79
        Me.btnCOL_Green.Name = "btnCOL_Green"
        '
        'btnCOL_White
        '
        Me.btnCOL_White.Caption = "Weiss"
        Me.btnCOL_White.Id = 80
        Me.btnCOL_White.Name = "btnCOL_White"
        '
        'btnCOL_Brown
        '
        Me.btnCOL_Brown.Caption = "Braun"
        Me.btnCOL_Brown.Id = 81
        Me.btnCOL_Brown.Name = "btnCOL_Brown"
        '
        'btnCOL_Turquoise
        '
        Me.btnCOL_Turquoise.Caption = "Türkis"
        Me.btnCOL_Turquoise.Id = 82
        Me.btnCOL_Turquoise.Name = "btnCOL_Turquoise"
        '
        'btnCOL_Blue
        '
        Me.btnCOL_Blue.Caption = "Blau FFCC"
        Me.btnCOL_Blue.Id = 83
        Me.btnCOL_Blue.Name = "btnCOL_Blue"
        '
        'btnCOL_Red
        '
        Me.btnCOL_Red.Caption = "Rot"
        Me.btnCOL_Red.Id = 84
        Me.btnCOL_Red.Name = "btnCOL_Red"
        '
        'btnCOL_Multi
        '
        Me.btnCOL_Multi.Caption = "Mehrfarb. zentriert"
        Me.btnCOL_Multi.Id = 85
        Me.btnCOL_Multi.Name = "btnCOL_Multi"
        '
        'btnOPT_Titel
        '
        Me.btnOPT_Titel.Caption = "Karten Titel"
        Me.btnOPT_Titel.Id = 86
        Me.btnOPT_Titel.Name = "btnOPT_Titel"
        '
        'btnOPT_Uni
        '
        Me.btnOPT_Uni.Caption = "Uni"
        Me.btnOPT_Uni.Checked = True
        Me.btnOPT_Uni.Id = 87
        Me.btnOPT_Uni.Name = "btnOPT_Uni"
        Me.btnOPT_Uni.Tag = "CH1>=400000 and CH1<=499999"
        '
        'btnOPT_Bunt
        '
        Me.btnOPT_Bunt.Caption = "Bunt"
        Me.btnOPT_Bunt.Id = 88
        Me.btnOPT_Bunt.Name = "btnOPT_Bunt"
        '
        'btnOPT_Animal
        '
        Me.btnOPT_Animal.Caption = "Animal"
        Me.btnOPT_Animal.Id = 90
        Me.btnOPT_Animal.Name = "btnOPT_Animal"
        '
        'btnOPT_Maritim
        '
        Me.btnOPT_Maritim.Caption = "Maritim"
        Me.btnOPT_Maritim.Id = 91
        Me.btnOPT_Maritim.Name = "btnOPT_Maritim"
        '
        'btnOPT_SWeiss
        '
        Me.btnOPT_SWeiss.Caption = "Schwarz / Weiss"
        Me.btnOPT_SWeiss.Id = 89
        Me.btnOPT_SWeiss.Name = "btnOPT_SWeiss"
        '
        'btnOPT_Ethno
        '
        Me.btnOPT_Ethno.Caption = "Ethno"
        Me.btnOPT_Ethno.Id = 93
        Me.btnOPT_Ethno.Name = "btnOPT_Ethno"
        '
        'btnOPT_Paisley
        '
        Me.btnOPT_Paisley.Caption = "Paisley"
        Me.btnOPT_Paisley.Id = 94
        Me.btnOPT_Paisley.Name = "btnOPT_Paisley"
        '
        'btnOPT_Karo
        '
        Me.btnOPT_Karo.Caption = "Karo"
        Me.btnOPT_Karo.Checked = True
        Me.btnOPT_Karo.Id = 96
        Me.btnOPT_Karo.Name = "btnOPT_Karo"
        '
        'btnOPT_Streifen
        '
        Me.btnOPT_Streifen.Caption = "Streifen"
        Me.btnOPT_Streifen.Checked = True
        Me.btnOPT_Streifen.Id = 92
        Me.btnOPT_Streifen.Name = "btnOPT_Streifen"
        '
        'btnOPT_Blumen
        '
        Me.btnOPT_Blumen.Caption = "Blumen"
        Me.btnOPT_Blumen.Id = 97
        Me.btnOPT_Blumen.Name = "btnOPT_Blumen"
        '
        'btnOPT_Tupfen
        '
        Me.btnOPT_Tupfen.Caption = "Tupfen"
        Me.btnOPT_Tupfen.Id = 98
        Me.btnOPT_Tupfen.Name = "btnOPT_Tupfen"
        '
        'btnOPT_Struktur
        '
        Me.btnOPT_Struktur.Caption = "Struktur / Strukturband"
        Me.btnOPT_Struktur.Id = 99
        Me.btnOPT_Struktur.Name = "btnOPT_Struktur"
        '
        'btnOPT_Allover
        '
        Me.btnOPT_Allover.Caption = "Allover"
        Me.btnOPT_Allover.Id = 100
        Me.btnOPT_Allover.Name = "btnOPT_Allover"
        Me.btnOPT_Allover.Tag = "ALLOVER=1"
        '
        'btnOPT_Platzierung
        '
        Me.btnOPT_Platzierung.Caption = "Platzierung"
        Me.btnOPT_Platzierung.Id = 101
        Me.btnOPT_Platzierung.Name = "btnOPT_Platzierung"
        '
        'btnLIT_1
        '
        Me.btnLIT_1.Caption = "Nationale Kundeninfo"
        Me.btnLIT_1.Checked = True
        Me.btnLIT_1.Id = 102
        Me.btnLIT_1.Name = "btnLIT_1"
        '
        'btnLIT_2
        '
        Me.btnLIT_2.Caption = "Weltweite Kundeninfo"
        Me.btnLIT_2.Id = 103
        Me.btnLIT_2.Name = "btnLIT_2"
        '
        'btnTOP_10
        '
        Me.btnTOP_10.Caption = "Große Zh. Weiterl."
        Me.btnTOP_10.Id = 104
        Me.btnTOP_10.Name = "btnTOP_10"
        Me.btnTOP_10.Tag = "LJOFFENEUR_BIN>=10000"
        '
        'btnTOP_50
        '
        Me.btnTOP_50.Caption = "Online-Flyer"
        Me.btnTOP_50.Id = 105
        Me.btnTOP_50.Name = "btnTOP_50"
        Me.btnTOP_50.Tag = "flyer_flag=1"
        '
        'btnTOP_Flyer
        '
        Me.btnTOP_Flyer.Caption = "online Weiterl."
        Me.btnTOP_Flyer.Id = 106
        Me.btnTOP_Flyer.Name = "btnTOP_Flyer"
        Me.btnTOP_Flyer.Tag = "onlin_weiterl=1"
        '
        'btnBZG_HW
        '
        Me.btnBZG_HW.Caption = "Händlerware"
        Me.btnBZG_HW.Checked = True
        Me.btnBZG_HW.Id = 107
        Me.btnBZG_HW.Name = "btnBZG_HW"
        Me.btnBZG_HW.Tag = "(KUNDENSTATISTIK.LIKBUZ=168 or KUNDENSTATISTIK.LIKBUZ=473)"
        '
        'btnBZG_Lohn
        '
        Me.btnBZG_Lohn.Caption = "Lohn"
        Me.btnBZG_Lohn.Checked = True
        Me.btnBZG_Lohn.Id = 108
        Me.btnBZG_Lohn.Name = "btnBZG_Lohn"
        Me.btnBZG_Lohn.Tag = "(KUNDENSTATISTIK.LIKBUZ=169) "
        '
        'btnBZG_Direkt
        '
        Me.btnBZG_Direkt.Caption = "Direkt"
        Me.btnBZG_Direkt.Checked = True
        Me.btnBZG_Direkt.Id = 109
        Me.btnBZG_Direkt.Name = "btnBZG_Direkt"
        Me.btnBZG_Direkt.Tag = "(KUNDENSTATISTIK.LIKBUZ<>169 and KUNDENSTATISTIK.LIKBUZ<>168 and KUNDENSTATISTIK.LI" & _
            "KBUZ<>473 and KUNDENSTATISTIK.LIKBUZ <> 0)"
        '
        'btnSON_NOS
        '
        Me.btnSON_NOS.Caption = "NOS"
        Me.btnSON_NOS.Checked = True
        Me.btnSON_NOS.Id = 110
        Me.btnSON_NOS.Name = "btnSON_NOS"
        '
        'btn_SON_Weiterläufer
        '
        Me.btn_SON_Weiterläufer.Caption = "Weiterläufer"
        Me.btn_SON_Weiterläufer.Checked = True
        Me.btn_SON_Weiterläufer.Id = 111
        Me.btn_SON_Weiterläufer.Name = "btn_SON_Weiterläufer"
        '
        'btnSON_NoWLNOS
        '
        Me.btnSON_NoWLNOS.Caption = "Nur Weiterläufer ohne NOS"
        Me.btnSON_NoWLNOS.Id = 112
        Me.btnSON_NoWLNOS.Name = "btnSON_NoWLNOS"
        '
        'btnSPZ_Beautyform
        '
        Me.btnSPZ_Beautyform.Caption = "Beautyform"
        Me.btnSPZ_Beautyform.Id = 113
        Me.btnSPZ_Beautyform.Name = "btnSPZ_Beautyform"
        '
        'btnSPZ_CaB
        '
        Me.btnSPZ_CaB.Caption = "C@B"
        Me.btnSPZ_CaB.Id = 114
        Me.btnSPZ_CaB.Name = "btnSPZ_CaB"
        '
        'btnSPZ_Diamonds
        '
        Me.btnSPZ_Diamonds.Caption = "Norma Diamonds"
        Me.btnSPZ_Diamonds.Id = 115
        Me.btnSPZ_Diamonds.Name = "btnSPZ_Diamonds"
        '
        'btnSPZ_Maternity
        '
        Me.btnSPZ_Maternity.Caption = "Maternity"
        Me.btnSPZ_Maternity.Id = 116
        Me.btnSPZ_Maternity.Name = "btnSPZ_Maternity"
        '
        'btnSPZ_Mastectomy
        '
        Me.btnSPZ_Mastectomy.Caption = "Mastectomy"
        Me.btnSPZ_Mastectomy.Id = 117
        Me.btnSPZ_Mastectomy.Name = "btnSPZ_Mastectomy"
        '
        'btnSPZ_Corsagen
        '
        Me.btnSPZ_Corsagen.Caption = "Corsagen"
        Me.btnSPZ_Corsagen.Id = 118
        Me.btnSPZ_Corsagen.Name = "btnSPZ_Corsagen"
        '
        'btnFilterReset
        '
        Me.btnFilterReset.Id = 119
        Me.btnFilterReset.ImageOptions.Image = CType(resources.GetObject("btnFilterReset.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilterReset.Name = "btnFilterReset"
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.Id = 120
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.OffText = "Aus"
        Me.BarToggleSwitchItem1.OnText = "Ein"
        '
        'btnAE_ab_0
        '
        Me.btnAE_ab_0.Caption = "0-100"
        Me.btnAE_ab_0.Id = 121
        Me.btnAE_ab_0.Name = "btnAE_ab_0"
        Me.btnAE_ab_0.Tag = "(LJOFFENEUR_BIN between 0 and 100)"
        '
        'btnGoogleMap
        '
        Me.btnGoogleMap.Caption = "Karte"
        Me.btnGoogleMap.Id = 122
        Me.btnGoogleMap.Name = "btnGoogleMap"
        '
        'btnGoogleHybridMap
        '
        Me.btnGoogleHybridMap.Caption = "Google Hybrid"
        Me.btnGoogleHybridMap.Id = 124
        Me.btnGoogleHybridMap.Name = "btnGoogleHybridMap"
        '
        'btnBingHybridMap
        '
        Me.btnBingHybridMap.Caption = "Bing Hybrid"
        Me.btnBingHybridMap.Id = 123
        Me.btnBingHybridMap.Name = "btnBingHybridMap"
        '
        'btnAE_bis_1000
        '
        Me.btnAE_bis_1000.Caption = "Bis 1000 €"
        Me.btnAE_bis_1000.Id = 129
        Me.btnAE_bis_1000.Name = "btnAE_bis_1000"
        '
        'btnAE_ab_1
        '
        Me.btnAE_ab_1.Caption = "101-1000"
        Me.btnAE_ab_1.Id = 125
        Me.btnAE_ab_1.Name = "btnAE_ab_1"
        Me.btnAE_ab_1.Tag = "LJOFFENEUR_BIN between 101 and 1000"
        '
        'btnMAR_2
        '
        Me.btnMAR_2.Caption = "1.001-5.000 €"
        Me.btnMAR_2.Id = 130
        Me.btnMAR_2.Name = "btnMAR_2"
        Me.btnMAR_2.Tag = "LJOFFENEUR_BIN between 1001 and 5000"
        '
        'btnMAR_1
        '
        Me.btnMAR_1.Caption = "bis 1.000 €"
        Me.btnMAR_1.Id = 131
        Me.btnMAR_1.Name = "btnMAR_1"
        Me.btnMAR_1.Tag = "LJOFFENEUR_BIN between 0 and 1000"
        '
        'btnMAR_3
        '
        Me.btnMAR_3.Caption = "5.001-10.000 €"
        Me.btnMAR_3.Id = 132
        Me.btnMAR_3.Name = "btnMAR_3"
        Me.btnMAR_3.Tag = "LJOFFENEUR_BIN between 5001 and 10000"
        '
        'btnMAR_4
        '
        Me.btnMAR_4.Caption = "10.001-40.000 €"
        Me.btnMAR_4.Id = 133
        Me.btnMAR_4.Name = "btnMAR_4"
        Me.btnMAR_4.Tag = "LJOFFENEUR_BIN between 10001 and 40000"
        '
        'btnMAR_5
        '
        Me.btnMAR_5.Caption = "> 40.001 €"
        Me.btnMAR_5.Id = 134
        Me.btnMAR_5.Name = "btnMAR_5"
        Me.btnMAR_5.Tag = "LJOFFENEUR_BIN > 40000"
        '
        'btnAE_ab_5
        '
        Me.btnAE_ab_5.Caption = "1.001-5.000"
        Me.btnAE_ab_5.Id = 126
        Me.btnAE_ab_5.Name = "btnAE_ab_5"
        Me.btnAE_ab_5.Tag = "(LJOFFENEUR_BIN between 1001 and 5000)"
        '
        'btnAE_ab_10
        '
        Me.btnAE_ab_10.Caption = "> 5.000"
        Me.btnAE_ab_10.Id = 127
        Me.btnAE_ab_10.Name = "btnAE_ab_10"
        Me.btnAE_ab_10.Tag = "fs.kumsai>=5001"
        '
        'btnDEU_Thüringen
        '
        Me.btnDEU_Thüringen.Caption = "Thüringen"
        Me.btnDEU_Thüringen.Id = 137
        Me.btnDEU_Thüringen.Name = "btnDEU_Thüringen"
        '
        'btnAE_LJ_LE_VJ
        '
        Me.btnAE_LJ_LE_VJ.Caption = "Zurückhaltend"
        Me.btnAE_LJ_LE_VJ.Id = 138
        Me.btnAE_LJ_LE_VJ.Name = "btnAE_LJ_LE_VJ"
        '
        'btnAE_LJ_GT_VJ
        '
        Me.btnAE_LJ_GT_VJ.Caption = "Positive Entw."
        Me.btnAE_LJ_GT_VJ.Id = 139
        Me.btnAE_LJ_GT_VJ.Name = "btnAE_LJ_GT_VJ"
        '
        'btnMahnkunden
        '
        Me.btnMahnkunden.Caption = "Mahnkunden"
        Me.btnMahnkunden.Id = 140
        Me.btnMahnkunden.Name = "btnMahnkunden"
        Me.btnMahnkunden.Tag = "AKWAEKZ not in(' ','O')"
        '
        'btnB2B
        '
        Me.btnB2B.Caption = "B2B"
        Me.btnB2B.Id = 141
        Me.btnB2B.Name = "btnB2B"
        Me.btnB2B.Tag = "b2b=1"
        '
        'btnRechnungPDF
        '
        Me.btnRechnungPDF.Caption = "Rechnung im PDF"
        Me.btnRechnungPDF.Id = 142
        Me.btnRechnungPDF.Name = "btnRechnungPDF"
        Me.btnRechnungPDF.Tag = "RCHPDF_FLAG=1"
        '
        'btnSOPO
        '
        Me.btnSOPO.Caption = "SOPO"
        Me.btnSOPO.Id = 143
        Me.btnSOPO.Name = "btnSOPO"
        Me.btnSOPO.Tag = "SOPO_FLAG=1"
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Caption = "Normalmengen"
        Me.BarCheckItem2.Checked = True
        Me.BarCheckItem2.Id = 256
        Me.BarCheckItem2.Name = "BarCheckItem2"
        Me.BarCheckItem2.Tag = "STAT_OPT_NORMAL=1"
        '
        'btnEDI
        '
        Me.btnEDI.Caption = "EDI"
        Me.btnEDI.Id = 146
        Me.btnEDI.Name = "btnEDI"
        Me.btnEDI.Tag = "EDI_FLAG=1"
        '
        'btnPGR_Kinder
        '
        Me.btnPGR_Kinder.Caption = "Kinder"
        Me.btnPGR_Kinder.Id = 148
        Me.btnPGR_Kinder.Name = "btnPGR_Kinder"
        Me.btnPGR_Kinder.Tag = "AGTAGT>=901 and AGTAGT<=999"
        '
        'btnDEU_SchleswigHolstein
        '
        Me.btnDEU_SchleswigHolstein.Caption = "Schleswig Holstein"
        Me.btnDEU_SchleswigHolstein.Id = 150
        Me.btnDEU_SchleswigHolstein.Name = "btnDEU_SchleswigHolstein"
        '
        'btnAE_Neukunden
        '
        Me.btnAE_Neukunden.Caption = "Neukunden"
        Me.btnAE_Neukunden.Id = 151
        Me.btnAE_Neukunden.Name = "btnAE_Neukunden"
        '
        'btnWiederbesteller
        '
        Me.btnWiederbesteller.Caption = "Nur Wiederbesteller"
        Me.btnWiederbesteller.Id = 152
        Me.btnWiederbesteller.Name = "btnWiederbesteller"
        '
        'btnPRIO20
        '
        Me.btnPRIO20.Caption = "PRIO 20 K"
        Me.btnPRIO20.Id = 144
        Me.btnPRIO20.Name = "btnPRIO20"
        Me.btnPRIO20.Tag = "PRIO=20 and KDKDN=20"
        '
        'btnPRIO10
        '
        Me.btnPRIO10.Caption = "PRIO 10 regulär"
        Me.btnPRIO10.Id = 155
        Me.btnPRIO10.Name = "btnPRIO10"
        Me.btnPRIO10.Tag = "PRIO=10 and KDKDN=10"
        '
        'btnPRIO30
        '
        Me.btnPRIO30.Caption = "PRIO 30 Keine"
        Me.btnPRIO30.Id = 156
        Me.btnPRIO30.Name = "btnPRIO30"
        Me.btnPRIO30.Tag = "PRIO=30 and KDKDN=30"
        '
        'btnPRIO40
        '
        Me.btnPRIO40.Caption = "PRIO 40 Bereits liefert"
        Me.btnPRIO40.Id = 157
        Me.btnPRIO40.Name = "btnPRIO40"
        Me.btnPRIO40.Tag = "PRIO=40 and KDKDN=40"
        '
        'btnPRIO50
        '
        Me.btnPRIO50.Caption = "PRIO 50 Keine / Eingeschr."
        Me.btnPRIO50.Id = 158
        Me.btnPRIO50.Name = "btnPRIO50"
        Me.btnPRIO50.Tag = "PRIO=50 and KDKDN=50"
        '
        'btnPRIO99
        '
        Me.btnPRIO99.Caption = "PRIO 99 Insolvent"
        Me.btnPRIO99.Id = 159
        Me.btnPRIO99.Name = "btnPRIO99"
        Me.btnPRIO99.Tag = "PRIO=99 and KDKDN=99"
        '
        'btnDirekt
        '
        Me.btnDirekt.Caption = "Nur Direkt"
        Me.btnDirekt.Id = 160
        Me.btnDirekt.Name = "btnDirekt"
        '
        'btnNoB2B
        '
        Me.btnNoB2B.Caption = "ohne B2B"
        Me.btnNoB2B.Id = 161
        Me.btnNoB2B.Name = "btnNoB2B"
        '
        'btnAE_ohne
        '
        Me.btnAE_ohne.Caption = "ohne AE Daten"
        Me.btnAE_ohne.Checked = True
        Me.btnAE_ohne.Id = 162
        Me.btnAE_ohne.Name = "btnAE_ohne"
        '
        'btnGEOohne
        '
        Me.btnGEOohne.Caption = "ohne"
        Me.btnGEOohne.Checked = True
        Me.btnGEOohne.Id = 163
        Me.btnGEOohne.Name = "btnGEOohne"
        '
        'btnNOS2
        '
        Me.btnNOS2.Caption = "01-06"
        Me.btnNOS2.Checked = True
        Me.btnNOS2.Id = 167
        Me.btnNOS2.Name = "btnNOS2"
        '
        'btnAE_LJVJ0
        '
        Me.btnAE_LJVJ0.Id = 168
        Me.btnAE_LJVJ0.ImageOptions.Image = CType(resources.GetObject("btnAE_LJVJ0.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAE_LJVJ0.Name = "btnAE_LJVJ0"
        '
        'btnZoomOut
        '
        Me.btnZoomOut.Caption = "rauszoomen"
        Me.btnZoomOut.Id = 171
        Me.btnZoomOut.Name = "btnZoomOut"
        '
        'btnZoomIn
        '
        Me.btnZoomIn.Caption = "hereinzoomen"
        Me.btnZoomIn.Id = 172
        Me.btnZoomIn.Name = "btnZoomIn"
        '
        'btnLND_DE
        '
        Me.btnLND_DE.Caption = "DEU"
        Me.btnLND_DE.Id = 174
        Me.btnLND_DE.Name = "btnLND_DE"
        Me.btnLND_DE.Tag = "KDSTATE='' and KDLND='DE'"
        '
        'btnLND_AT
        '
        Me.btnLND_AT.Caption = "AUT"
        Me.btnLND_AT.Id = 175
        Me.btnLND_AT.Name = "btnLND_AT"
        Me.btnLND_AT.Tag = "KDSTATE='' and KDLND='AT'"
        '
        'btnLND_NL
        '
        Me.btnLND_NL.Caption = "NLD"
        Me.btnLND_NL.Id = 176
        Me.btnLND_NL.Name = "btnLND_NL"
        Me.btnLND_NL.Tag = "KDSTATE='' and KDLND='NL'"
        '
        'btnLND_CH
        '
        Me.btnLND_CH.Caption = "SUI"
        Me.btnLND_CH.Id = 177
        Me.btnLND_CH.Name = "btnLND_CH"
        Me.btnLND_CH.Tag = "KDSTATE='' and KDLND='CH'"
        '
        'btnLND_BE
        '
        Me.btnLND_BE.Caption = "BEL"
        Me.btnLND_BE.Id = 178
        Me.btnLND_BE.Name = "btnLND_BE"
        Me.btnLND_BE.Tag = "KDSTATE='' and KDLND='BE'"
        '
        'btnLND_IT
        '
        Me.btnLND_IT.Caption = "ITA"
        Me.btnLND_IT.Id = 179
        Me.btnLND_IT.Name = "btnLND_IT"
        Me.btnLND_IT.Tag = "KDSTATE='' and KDLND='IT'"
        '
        'btnLND_FR
        '
        Me.btnLND_FR.Caption = "FRA"
        Me.btnLND_FR.Id = 180
        Me.btnLND_FR.Name = "btnLND_FR"
        Me.btnLND_FR.Tag = "KDSTATE='' and KDLND='FR'"
        '
        'btnLND_ES
        '
        Me.btnLND_ES.Caption = "ESP"
        Me.btnLND_ES.Id = 181
        Me.btnLND_ES.Name = "btnLND_ES"
        Me.btnLND_ES.Tag = "KDSTATE='' and KDLND='ES' "
        '
        'btnLND_CA
        '
        Me.btnLND_CA.Caption = "CAN"
        Me.btnLND_CA.Id = 182
        Me.btnLND_CA.Name = "btnLND_CA"
        Me.btnLND_CA.Tag = "KDLND='CA'"
        '
        'btnPGR_MM
        '
        Me.btnPGR_MM.Caption = "MM"
        Me.btnPGR_MM.Id = 183
        Me.btnPGR_MM.Name = "btnPGR_MM"
        '
        'btnPGR_BEA
        '
        Me.btnPGR_BEA.Caption = "BEA"
        Me.btnPGR_BEA.Id = 184
        Me.btnPGR_BEA.Name = "btnPGR_BEA"
        '
        'btnLND_FI
        '
        Me.btnLND_FI.Caption = "FIN"
        Me.btnLND_FI.Id = 185
        Me.btnLND_FI.Name = "btnLND_FI"
        Me.btnLND_FI.Tag = "KDLND='FI'"
        '
        'btnLND_SE
        '
        Me.btnLND_SE.Caption = "SWE"
        Me.btnLND_SE.Id = 186
        Me.btnLND_SE.Name = "btnLND_SE"
        Me.btnLND_SE.Tag = "KDLND='SE'"
        '
        'btnLND_DK
        '
        Me.btnLND_DK.Caption = "DNK"
        Me.btnLND_DK.Id = 187
        Me.btnLND_DK.Name = "btnLND_DK"
        Me.btnLND_DK.Tag = "KDLND='DK'"
        '
        'btnLND_NO
        '
        Me.btnLND_NO.Caption = "NOR"
        Me.btnLND_NO.Id = 188
        Me.btnLND_NO.Name = "btnLND_NO"
        Me.btnLND_NO.Tag = "KDLND='NO'"
        '
        'btnLND_AU
        '
        Me.btnLND_AU.Caption = "AUS"
        Me.btnLND_AU.Id = 189
        Me.btnLND_AU.Name = "btnLND_AU"
        Me.btnLND_AU.Tag = "KDLND='AU'"
        '
        'btnLND_Ausland
        '
        Me.btnLND_Ausland.Caption = "Ausland"
        Me.btnLND_Ausland.Id = 186
        Me.btnLND_Ausland.Name = "btnLND_Ausland"
        Me.btnLND_Ausland.Tag = "KDLND <>'DE'"
        '
        'btnPGR_MAS
        '
        Me.btnPGR_MAS.Caption = "MAS"
        Me.btnPGR_MAS.Id = 187
        Me.btnPGR_MAS.Name = "btnPGR_MAS"
        Me.btnPGR_MAS.Tag = "AGTAGT in (select AGTAGT from AGTTBL where ATKATG=6)"
        '
        'btnPGR_Strand1
        '
        Me.btnPGR_Strand1.Caption = "SWI"
        Me.btnPGR_Strand1.Id = 188
        Me.btnPGR_Strand1.Name = "btnPGR_Strand1"
        Me.btnPGR_Strand1.Tag = "AGTAGT in (select AGTAGT from AGTTBL where ATKATG=1)"
        '
        'btnPGR_12C
        '
        Me.btnPGR_12C.Caption = "12C"
        Me.btnPGR_12C.Id = 189
        Me.btnPGR_12C.Name = "btnPGR_12C"
        Me.btnPGR_12C.Tag = "AGTAGT in (select AGTAGT from AGTTBL where ATKATG=4)"
        '
        'btnOPT_Refresh
        '
        Me.btnOPT_Refresh.Caption = "Autom. Aktualisierung"
        Me.btnOPT_Refresh.Checked = True
        Me.btnOPT_Refresh.Id = 190
        Me.btnOPT_Refresh.Name = "btnOPT_Refresh"
        '
        'btnLND_GB
        '
        Me.btnLND_GB.Caption = "GBP"
        Me.btnLND_GB.Id = 191
        Me.btnLND_GB.Name = "btnLND_GB"
        Me.btnLND_GB.Tag = "KDSTATE='' and KDLND='GB'"
        '
        'btnLND_PL
        '
        Me.btnLND_PL.Caption = "POL"
        Me.btnLND_PL.Id = 255
        Me.btnLND_PL.Name = "btnLND_PL"
        Me.btnLND_PL.Tag = "(KUNDENSTATISTIK.KDSTATE='' OR KUNDENSTATISTIK.KDSTATE IS NULL) and KUNDENSTATISTIK.KD" & _
            "LND='PL'"
        '
        'btnLND_CZ
        '
        Me.btnLND_CZ.Caption = "CZE"
        Me.btnLND_CZ.Id = 256
        Me.btnLND_CZ.Name = "btnLND_CZ"
        Me.btnLND_CZ.Tag = "(KUNDENSTATISTIK.KDSTATE='' OR KUNDENSTATISTIK.KDSTATE IS NULL) and KUNDENSTATISTIK.KD" & _
            "LND='CZ'"
        '
        'txtEAN
        '
        Me.txtEAN.Edit = Me.RepositoryItemTextEdit1
        Me.txtEAN.Id = 155
        Me.txtEAN.Name = "txtEAN"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit1.NullText = "Artikelnummer **"
        '
        'pagSuche
        '
        Me.pagSuche.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.grpOptionen, Me.grpGEOMAP, Me.grpMerkmale, Me.grpAE_Vergleich, Me.grpAE, Me.grpPGR})
        Me.pagSuche.Name = "pagSuche"
        Me.pagSuche.Text = "Ansicht"
        '
        'grpOptionen
        '
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_TXTsearch)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Refresh)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Fontsize)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Autofilter)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Liste)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Adresse)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Bild)
        Me.grpOptionen.Name = "grpOptionen"
        Me.grpOptionen.Text = "Optionen"
        '
        'grpGEOMAP
        '
        Me.grpGEOMAP.ItemLinks.Add(Me.btnZoomOut)
        Me.grpGEOMAP.ItemLinks.Add(Me.btnZoomIn)
        Me.grpGEOMAP.Name = "grpGEOMAP"
        Me.grpGEOMAP.Text = "Landkarte"
        '
        'grpMerkmale
        '
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Black)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Yellow)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Green)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_White)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Brown)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Turquoise)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Blue)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Red)
        Me.grpMerkmale.ItemLinks.Add(Me.btnCOL_Multi)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Titel)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Uni)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Bunt)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Animal)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Maritim)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_SWeiss)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Ethno)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Paisley)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Karo)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Struktur)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Streifen)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Blumen)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Tupfen)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Allover)
        Me.grpMerkmale.ItemLinks.Add(Me.btnOPT_Platzierung)
        Me.grpMerkmale.Name = "grpMerkmale"
        Me.grpMerkmale.Text = "Merkmale"
        '
        'grpAE_Vergleich
        '
        Me.grpAE_Vergleich.ItemLinks.Add(Me.btnAE_LJ_LE_VJ)
        Me.grpAE_Vergleich.ItemLinks.Add(Me.btnAE_LJ_GT_VJ)
        Me.grpAE_Vergleich.ItemLinks.Add(Me.btnAE_LJVJ0)
        Me.grpAE_Vergleich.Name = "grpAE_Vergleich"
        Me.grpAE_Vergleich.Text = "AE.kundenstat vergl. LJ mit VJ"
        '
        'grpAE
        '
        Me.grpAE.ItemLinks.Add(Me.btnAE_ohne)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_0)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_1)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_5)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_10)
        Me.grpAE.ItemLinks.Add(Me.btnAE_bis_1000)
        Me.grpAE.ItemLinks.Add(Me.btnAE_Neukunden)
        Me.grpAE.ItemLinks.Add(Me.btnWiederbesteller)
        Me.grpAE.Name = "grpAE"
        Me.grpAE.Text = "AE.kumnetbin.kundenstat"
        '
        'grpPGR
        '
        Me.grpPGR.Name = "grpPGR"
        '
        'pagFilter
        '
        Me.pagFilter.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgPBR, Me.rpgEAN, Me.rpgLND, Me.rpgUVTR})
        Me.pagFilter.Name = "pagFilter"
        Me.pagFilter.Text = "Filter"
        '
        'rpgPBR
        '
        Me.rpgPBR.Name = "rpgPBR"
        '
        'rpgEAN
        '
        Me.rpgEAN.ItemLinks.Add(Me.txtEAN)
        Me.rpgEAN.Name = "rpgEAN"
        '
        'rpgLND
        '
        Me.rpgLND.Name = "rpgLND"
        '
        'rpgUVTR
        '
        Me.rpgUVTR.Name = "rpgUVTR"
        '
        'MainMap
        '
        Me.MainMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainMap.Location = New System.Drawing.Point(0, 0)
        Me.MainMap.MapServiceURL = Nothing
        Me.MainMap.MapType = GMap.NET.GMapType.OpenStreetMap
        Me.MainMap.Name = "MainMap"
        Me.MainMap.SetMouseCursor = False
        Me.MainMap.Size = New System.Drawing.Size(1710, 691)
        Me.MainMap.TabIndex = 1
        Me.MainMap.Zoom = 5
        '
        'dgKundenliste
        '
        Me.dgKundenliste.DataMember = "FS"
        Me.dgKundenliste.DataSource = Me.DsKunde1
        Me.dgKundenliste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgKundenliste.Location = New System.Drawing.Point(0, 0)
        Me.dgKundenliste.MainView = Me.vwKundenliste
        Me.dgKundenliste.Name = "dgKundenliste"
        Me.dgKundenliste.Size = New System.Drawing.Size(1710, 691)
        Me.dgKundenliste.TabIndex = 0
        Me.dgKundenliste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwKundenliste})
        '
        'DsKunde1
        '
        Me.DsKunde1.DataSetName = "dsKunden"
        Me.DsKunde1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwKundenliste
        '
        Me.vwKundenliste.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKDNAM, Me.colKDKDN, Me.colKDSTR, Me.colKDLND, Me.colKDSTATE, Me.colKDPLZ, Me.colKDORT, Me.colAKWAEKZ, Me.colSAI_1, Me.colSAI_2, Me.colSAI_3, Me.colSAI_4, Me.colSAI_5, Me.colLJOFFENMNG, Me.colLJOFFENEUR, Me.colLJ_ALQ, Me.colVJOFFENMNG, Me.colVJOFFENEUR, Me.colVJ_ALQ, Me.colNOS_ANT, Me.colCUL_ANT, Me.colKFOFFEN, Me.colKBANZ, Me.colKBLASTDAT, Me.colKFLMAHNDAT, Me.colKFMAHNST, Me.colPBR_1, Me.colPBR_2, Me.colPBR_3, Me.colPBR_4, Me.colPBR_5, Me.colKPANSPR, Me.colKPTEL, Me.colKDEMAIL, Me.colKDRCHEMAIL, Me.colKDWWW})
        Me.vwKundenliste.GridControl = Me.dgKundenliste
        Me.vwKundenliste.Name = "vwKundenliste"
        Me.vwKundenliste.OptionsBehavior.AllowIncrementalSearch = True
        Me.vwKundenliste.OptionsBehavior.Editable = False
        Me.vwKundenliste.OptionsBehavior.ReadOnly = True
        Me.vwKundenliste.OptionsSelection.InvertSelection = True
        Me.vwKundenliste.OptionsSelection.MultiSelect = True
        Me.vwKundenliste.OptionsView.AllowCellMerge = True
        Me.vwKundenliste.OptionsView.ColumnAutoWidth = False
        Me.vwKundenliste.OptionsView.EnableAppearanceEvenRow = True
        Me.vwKundenliste.OptionsView.ShowFooter = True
        '
        'colKDNAM
        '
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.Visible = True
        Me.colKDNAM.VisibleIndex = 0
        Me.colKDNAM.Width = 250
        '
        'colKDKDN
        '
        Me.colKDKDN.Caption = "Kdn.-Nr."
        Me.colKDKDN.DisplayFormat.FormatString = "D"
        Me.colKDKDN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKDKDN.FieldName = "KDKDN"
        Me.colKDKDN.Name = "colKDKDN"
        Me.colKDKDN.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKDKDN.Visible = True
        Me.colKDKDN.VisibleIndex = 2
        Me.colKDKDN.Width = 56
        '
        'colKDSTR
        '
        Me.colKDSTR.FieldName = "KDSTR"
        Me.colKDSTR.Name = "colKDSTR"
        Me.colKDSTR.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKDSTR.Visible = True
        Me.colKDSTR.VisibleIndex = 3
        Me.colKDSTR.Width = 84
        '
        'colKDLND
        '
        Me.colKDLND.Caption = "Land"
        Me.colKDLND.FieldName = "KDLND"
        Me.colKDLND.Name = "colKDLND"
        Me.colKDLND.Visible = True
        Me.colKDLND.VisibleIndex = 5
        Me.colKDLND.Width = 33
        '
        'colKDSTATE
        '
        Me.colKDSTATE.Caption = "Bundesland"
        Me.colKDSTATE.FieldName = "KDSTATE"
        Me.colKDSTATE.Name = "colKDSTATE"
        Me.colKDSTATE.OptionsColumn.ShowInExpressionEditor = False
        Me.colKDSTATE.Visible = True
        Me.colKDSTATE.VisibleIndex = 6
        Me.colKDSTATE.Width = 62
        '
        'colKDPLZ
        '
        Me.colKDPLZ.Caption = "PLZ"
        Me.colKDPLZ.FieldName = "KDPLZ"
        Me.colKDPLZ.Name = "colKDPLZ"
        Me.colKDPLZ.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKDPLZ.Visible = True
        Me.colKDPLZ.VisibleIndex = 4
        Me.colKDPLZ.Width = 47
        '
        'colKDORT
        '
        Me.colKDORT.FieldName = "KDORT"
        Me.colKDORT.Name = "colKDORT"
        Me.colKDORT.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKDORT.Visible = True
        Me.colKDORT.VisibleIndex = 5
        Me.colKDORT.Width = 71
        '
        'colAKWAEKZ
        '
        Me.colAKWAEKZ.Caption = "Mahnstufe"
        Me.colAKWAEKZ.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colAKWAEKZ.FieldName = "AKWAEKZ"
        Me.colAKWAEKZ.Name = "colAKWAEKZ"
        Me.colAKWAEKZ.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAKWAEKZ.Visible = True
        Me.colAKWAEKZ.VisibleIndex = 6
        Me.colAKWAEKZ.Width = 61
        '
        'colSAI_1
        '
        Me.colSAI_1.Caption = "PBR-AG"
        Me.colSAI_1.FieldName = "SAI_1"
        Me.colSAI_1.Name = "colSAI_1"
        Me.colSAI_1.OptionsFilter.AllowAutoFilter = False
        Me.colSAI_1.OptionsFilter.AllowFilter = False
        Me.colSAI_1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colSAI_1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSAI_1.Visible = True
        Me.colSAI_1.VisibleIndex = 6
        Me.colSAI_1.Width = 50
        '
        'colSAI_2
        '
        Me.colSAI_2.FieldName = "SAI_2"
        Me.colSAI_2.Name = "colSAI_2"
        Me.colSAI_2.OptionsFilter.AllowAutoFilter = False
        Me.colSAI_2.OptionsFilter.AllowFilter = False
        Me.colSAI_2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colSAI_2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSAI_2.Visible = True
        Me.colSAI_2.VisibleIndex = 7
        Me.colSAI_2.Width = 50
        '
        'colSAI_3
        '
        Me.colSAI_3.FieldName = "SAI_3"
        Me.colSAI_3.Name = "colSAI_3"
        Me.colSAI_3.OptionsFilter.AllowAutoFilter = False
        Me.colSAI_3.OptionsFilter.AllowFilter = False
        Me.colSAI_3.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colSAI_3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSAI_3.Visible = True
        Me.colSAI_3.VisibleIndex = 8
        Me.colSAI_3.Width = 50
        '
        'colSAI_4
        '
        Me.colSAI_4.FieldName = "SAI_4"
        Me.colSAI_4.Name = "colSAI_4"
        Me.colSAI_4.OptionsFilter.AllowAutoFilter = False
        Me.colSAI_4.OptionsFilter.AllowFilter = False
        Me.colSAI_4.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colSAI_4.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSAI_4.Visible = True
        Me.colSAI_4.VisibleIndex = 9
        Me.colSAI_4.Width = 50
        '
        'colSAI_5
        '
        Me.colSAI_5.FieldName = "SAI_5"
        Me.colSAI_5.Name = "colSAI_5"
        Me.colSAI_5.OptionsFilter.AllowAutoFilter = False
        Me.colSAI_5.OptionsFilter.AllowFilter = False
        Me.colSAI_5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colSAI_5.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSAI_5.Visible = True
        Me.colSAI_5.VisibleIndex = 10
        Me.colSAI_5.Width = 50
        '
        'colLJOFFENMNG
        '
        Me.colLJOFFENMNG.Caption = "LJ Offen Sät."
        Me.colLJOFFENMNG.DisplayFormat.FormatString = "N0"
        Me.colLJOFFENMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLJOFFENMNG.FieldName = "LJOFFENMNG"
        Me.colLJOFFENMNG.Name = "colLJOFFENMNG"
        Me.colLJOFFENMNG.Visible = True
        Me.colLJOFFENMNG.VisibleIndex = 14
        Me.colLJOFFENMNG.Width = 61
        '
        'colLJOFFENEUR
        '
        Me.colLJOFFENEUR.Caption = "LJ Offen EUR"
        Me.colLJOFFENEUR.DisplayFormat.FormatString = "N0"
        Me.colLJOFFENEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLJOFFENEUR.FieldName = "LJOFFENEUR"
        Me.colLJOFFENEUR.Name = "colLJOFFENEUR"
        Me.colLJOFFENEUR.Visible = True
        Me.colLJOFFENEUR.VisibleIndex = 13
        Me.colLJOFFENEUR.Width = 61
        '
        'colLJ_ALQ
        '
        Me.colLJ_ALQ.Caption = "LJ Kaufkraft-Index"
        Me.colLJ_ALQ.DisplayFormat.FormatString = "N0"
        Me.colLJ_ALQ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLJ_ALQ.FieldName = "kauf_ind1_ljcalc"
        Me.colLJ_ALQ.Name = "colLJ_ALQ"
        Me.colLJ_ALQ.Visible = True
        Me.colLJ_ALQ.VisibleIndex = 11
        Me.colLJ_ALQ.Width = 50
        '
        'colVJOFFENMNG
        '
        Me.colVJOFFENMNG.Caption = "VJ Offen Sät."
        Me.colVJOFFENMNG.DisplayFormat.FormatString = "N0"
        Me.colVJOFFENMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVJOFFENMNG.FieldName = "VJOFFENMNG"
        Me.colVJOFFENMNG.Name = "colVJOFFENMNG"
        Me.colVJOFFENMNG.Visible = True
        Me.colVJOFFENMNG.VisibleIndex = 17
        Me.colVJOFFENMNG.Width = 61
        '
        'colVJOFFENEUR
        '
        Me.colVJOFFENEUR.Caption = "VJ Offen EUR"
        Me.colVJOFFENEUR.DisplayFormat.FormatString = "N0"
        Me.colVJOFFENEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVJOFFENEUR.FieldName = "VJOFFENEUR"
        Me.colVJOFFENEUR.Name = "colVJOFFENEUR"
        Me.colVJOFFENEUR.Visible = True
        Me.colVJOFFENEUR.VisibleIndex = 16
        Me.colVJOFFENEUR.Width = 60
        '
        'colVJ_ALQ
        '
        Me.colVJ_ALQ.Caption = "VJ Kaufkraft-Index"
        Me.colVJ_ALQ.DisplayFormat.FormatString = "N0"
        Me.colVJ_ALQ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVJ_ALQ.FieldName = "kauf_ind1_vjcalc"
        Me.colVJ_ALQ.Name = "colVJ_ALQ"
        Me.colVJ_ALQ.OptionsColumn.ReadOnly = True
        Me.colVJ_ALQ.Visible = True
        Me.colVJ_ALQ.VisibleIndex = 12
        Me.colVJ_ALQ.Width = 50
        '
        'colNOS_ANT
        '
        Me.colNOS_ANT.Caption = "NOS-Anteil"
        Me.colNOS_ANT.DisplayFormat.FormatString = "N2"
        Me.colNOS_ANT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNOS_ANT.FieldName = "NOS_Anteil"
        Me.colNOS_ANT.Name = "colNOS_ANT"
        Me.colNOS_ANT.Visible = True
        Me.colNOS_ANT.VisibleIndex = 15
        Me.colNOS_ANT.Width = 50
        '
        'colCUL_ANT
        '
        Me.colCUL_ANT.Caption = "Cup-Anteil"
        Me.colCUL_ANT.DisplayFormat.FormatString = "N2"
        Me.colCUL_ANT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUL_ANT.FieldName = "CUL_Anteil"
        Me.colCUL_ANT.Name = "colCUL_ANT"
        Me.colCUL_ANT.Visible = True
        Me.colCUL_ANT.VisibleIndex = 25
        '
        'colKFOFFEN
        '
        Me.colKFOFFEN.Caption = "Offen EUR"
        Me.colKFOFFEN.FieldName = "KFOFFEN"
        Me.colKFOFFEN.Name = "colKFOFFEN"
        Me.colKFOFFEN.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKFOFFEN.Visible = True
        Me.colKFOFFEN.VisibleIndex = 19
        '
        'colKBANZ
        '
        Me.colKBANZ.Caption = "Offen St."
        Me.colKBANZ.FieldName = "KBANZ"
        Me.colKBANZ.Name = "colKBANZ"
        Me.colKBANZ.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKBANZ.Visible = True
        Me.colKBANZ.VisibleIndex = 18
        '
        'colKBLASTDAT
        '
        Me.colKBLASTDAT.Caption = "Letzte Zahlung"
        Me.colKBLASTDAT.FieldName = "KBLASTDAT"
        Me.colKBLASTDAT.Name = "colKBLASTDAT"
        Me.colKBLASTDAT.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKBLASTDAT.Visible = True
        Me.colKBLASTDAT.VisibleIndex = 20
        '
        'colKFLMAHNDAT
        '
        Me.colKFLMAHNDAT.Caption = "Mahndatum"
        Me.colKFLMAHNDAT.DisplayFormat.FormatString = "d"
        Me.colKFLMAHNDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colKFLMAHNDAT.FieldName = "KFLMAHNDAT"
        Me.colKFLMAHNDAT.Name = "colKFLMAHNDAT"
        Me.colKFLMAHNDAT.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKFLMAHNDAT.Visible = True
        Me.colKFLMAHNDAT.VisibleIndex = 21
        '
        'colKFMAHNST
        '
        Me.colKFMAHNST.Caption = "Mahnstufe Offen"
        Me.colKFMAHNST.FieldName = "KFMAHNST"
        Me.colKFMAHNST.Name = "colKFMAHNST"
        Me.colKFMAHNST.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKFMAHNST.Visible = True
        Me.colKFMAHNST.VisibleIndex = 22
        '
        'colPBR_1
        '
        Me.colPBR_1.Caption = "PBR 1"
        Me.colPBR_1.FieldName = "PBR_1"
        Me.colPBR_1.Name = "colPBR_1"
        Me.colPBR_1.OptionsFilter.AllowAutoFilter = False
        Me.colPBR_1.OptionsFilter.AllowFilter = False
        Me.colPBR_1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPBR_1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPBR_1.Visible = True
        Me.colPBR_1.VisibleIndex = 1
        Me.colPBR_1.Width = 50
        '
        'colPBR_2
        '
        Me.colPBR_2.Caption = "PBR 2"
        Me.colPBR_2.FieldName = "PBR_2"
        Me.colPBR_2.Name = "colPBR_2"
        Me.colPBR_2.OptionsFilter.AllowAutoFilter = False
        Me.colPBR_2.OptionsFilter.AllowFilter = False
        Me.colPBR_2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPBR_2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPBR_2.Visible = True
        Me.colPBR_2.VisibleIndex = 2
        Me.colPBR_2.Width = 50
        '
        'colPBR_3
        '
        Me.colPBR_3.Caption = "PBR 3"
        Me.colPBR_3.FieldName = "PBR_3"
        Me.colPBR_3.Name = "colPBR_3"
        Me.colPBR_3.OptionsFilter.AllowAutoFilter = False
        Me.colPBR_3.OptionsFilter.AllowFilter = False
        Me.colPBR_3.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPBR_3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPBR_3.Visible = True
        Me.colPBR_3.VisibleIndex = 3
        Me.colPBR_3.Width = 50
        '
        'colPBR_4
        '
        Me.colPBR_4.Caption = "PBR 4"
        Me.colPBR_4.FieldName = "PBR_4"
        Me.colPBR_4.Name = "colPBR_4"
        Me.colPBR_4.OptionsFilter.AllowAutoFilter = False
        Me.colPBR_4.OptionsFilter.AllowFilter = False
        Me.colPBR_4.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPBR_4.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPBR_4.Visible = True
        Me.colPBR_4.VisibleIndex = 4
        Me.colPBR_4.Width = 50
        '
        'colPBR_5
        '
        Me.colPBR_5.Caption = "PBR 5"
        Me.colPBR_5.FieldName = "PBR_5"
        Me.colPBR_5.Name = "colPBR_5"
        Me.colPBR_5.OptionsFilter.AllowAutoFilter = False
        Me.colPBR_5.OptionsFilter.AllowFilter = False
        Me.colPBR_5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colPBR_5.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPBR_5.Visible = True
        Me.colPBR_5.VisibleIndex = 5
        Me.colPBR_5.Width = 50
        '
        'colKPANSPR
        '
        Me.colKPANSPR.Caption = "Ansprechperson"
        Me.colKPANSPR.FieldName = "KPANSPR"
        Me.colKPANSPR.Name = "colKPANSPR"
        Me.colKPANSPR.Visible = True
        Me.colKPANSPR.VisibleIndex = 7
        '
        'colKPTEL
        '
        Me.colKPTEL.Caption = "Telefon"
        Me.colKPTEL.FieldName = "KPTEL"
        Me.colKPTEL.Name = "colKPTEL"
        Me.colKPTEL.Visible = True
        Me.colKPTEL.VisibleIndex = 8
        '
        'colKDEMAIL
        '
        Me.colKDEMAIL.Caption = "eMail"
        Me.colKDEMAIL.FieldName = "KDEMAIL"
        Me.colKDEMAIL.Name = "colKDEMAIL"
        Me.colKDEMAIL.Visible = True
        Me.colKDEMAIL.VisibleIndex = 9
        '
        'colKDRCHEMAIL
        '
        Me.colKDRCHEMAIL.Caption = "Rechnungs eMail"
        Me.colKDRCHEMAIL.FieldName = "KDRCHEMAIL"
        Me.colKDRCHEMAIL.Name = "colKDRCHEMAIL"
        Me.colKDRCHEMAIL.Visible = True
        Me.colKDRCHEMAIL.VisibleIndex = 10
        '
        'colKDWWW
        '
        Me.colKDWWW.Caption = "Internet"
        Me.colKDWWW.FieldName = "KDWWW"
        Me.colKDWWW.Name = "colKDWWW"
        Me.colKDWWW.Visible = True
        Me.colKDWWW.VisibleIndex = 11
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.AutoPopDelay = 5000
        Me.C1SuperTooltip1.ImageList = Nothing
        '
        'tabKunde
        '
        Me.tabKunde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabKunde.Location = New System.Drawing.Point(0, 129)
        Me.tabKunde.Name = "tabKunde"
        Me.tabKunde.SelectedTabPage = Me.tabListe
        Me.tabKunde.Size = New System.Drawing.Size(1720, 718)
        Me.tabKunde.TabIndex = 50
        Me.tabKunde.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabListe, Me.tabMap})
        '
        'tabListe
        '
        Me.tabListe.Controls.Add(Me.dgKundenliste)
        Me.tabListe.Name = "tabListe"
        Me.tabListe.Size = New System.Drawing.Size(1710, 691)
        Me.tabListe.Text = "Liste"
        '
        'tabMap
        '
        Me.tabMap.Controls.Add(Me.MainMap)
        Me.tabMap.Name = "tabMap"
        Me.tabMap.Size = New System.Drawing.Size(1710, 691)
        Me.tabMap.Text = "Karte"
        '
        'btnOPT_Bild
        '
        Me.btnOPT_Bild.Caption = "Bild"
        Me.btnOPT_Bild.Id = 100
        Me.btnOPT_Bild.Name = "btnOPT_Bild"
        '
        'ctlS_Kundenstatistik
        '
        Me.Controls.Add(Me.tabKunde)
        Me.Controls.Add(Me.ribKundenliste)
        Me.Name = "ctlS_Kundenstatistik"
        Me.Size = New System.Drawing.Size(1720, 847)
        CType(Me.DsPDM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribKundenliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgKundenliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKunde1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwKundenliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabKunde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKunde.ResumeLayout(False)
        Me.tabListe.ResumeLayout(False)
        Me.tabMap.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
