Namespace PRIDALIN
Partial Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    Friend WithEvents C1SuperTooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents imlArtikel As System.Windows.Forms.ImageList
    Friend WithEvents lvwArtikel As System.Windows.Forms.ListView
    Friend WithEvents btnMarkieren As System.Windows.Forms.Button
    Friend WithEvents btnUebernehmen As System.Windows.Forms.Button
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonBottomToolBar1 As C1.Win.C1Ribbon.RibbonBottomToolBar
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents AL As C1.Win.C1Ribbon.RibbonTextBox
    Friend WithEvents RibbonSeparator10 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnFilterReset As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents tabAllgemein As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpPGR As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBikini As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTankini As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHerren As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator3 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnAnzug As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnStrand As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSpezial As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBEA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCorsage12 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator1 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnNOS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnFLY As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator2 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnVFU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCUL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMAS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSIZ As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnSiz34 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz42 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz50 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz36 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz44 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz52 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz38 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz46 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz54 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz40 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz48 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz56 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator8 As C1.Win.C1Ribbon.RibbonSeparator
End Class
End Namespace
