Namespace AIS
Partial Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnSizS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizXXL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizM As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizXL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz3XL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpCUP As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnCupA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupD As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupG As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupH As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupC As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupF As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupLeer As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpCOL As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnColBlack As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColYellow As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColGreen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColWhite As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColBrown As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColTurquoise As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColBlue As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColRed As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColMulti As C1.Win.C1Ribbon.RibbonToggleButton

    Friend WithEvents grpOptik As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnOPT_Titel As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Uni As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Bunt As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator5 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnOPT_SW As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Streifen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Tupfen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator6 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnOPT_Karo As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Blumen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Allover As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator7 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnOPT_Animal As C1.Win.C1Ribbon.RibbonToggleButton
End Class
End Namespace
