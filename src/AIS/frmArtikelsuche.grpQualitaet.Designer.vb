Namespace AIS
Partial Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnOPT_Maritim As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Paisley As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpLIT As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnLITsofort As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnLIT7 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnLIT14 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpQualitaet As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnQuaSensitive As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaLycra As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaRevolutional As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents tabMerkmale As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpSchnitt As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBAN As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBLA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBUS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator4 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnSOE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTRI As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnWEN As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSchale As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnSCLohne As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHSC As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpBuegel As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBUEohne As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBUEmit As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnIBU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpStuetze As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHST As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSTU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpTraeger As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnTWA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTRV As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator9 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnTAB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTAU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpHose As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHTP As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHUE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTSL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpHoehe As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHBUschmal As C1.Win.C1Ribbon.RibbonToggleButton
End Class
End Namespace
