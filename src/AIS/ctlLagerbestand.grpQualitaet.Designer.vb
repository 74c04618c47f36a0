Namespace AIS
Partial Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents btnColRed As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupH As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupF As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpLIT As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnLITsofort As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnLIT7 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnLIT14 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpQualitaet As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnQuaRevolutional As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonToggleButton92 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaSensitive As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaLycra As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSpezial As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnWEI As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBEA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCorsage12 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnNOS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnFLY As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnUNI As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCAB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCUL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMAS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents tabMerkmale As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpSchnitt As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBAN As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBLA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSOE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnPUP As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTRI As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnWEN As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpTraeger As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnTRV As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTAB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTAU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSCL As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnSCLohne As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSCLmit As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHSC As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpHose As C1.Win.C1Ribbon.RibbonGroup
End Class
End Namespace
