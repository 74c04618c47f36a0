Namespace AIS
Partial Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents btnHTP As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHUE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTSL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpHoehe As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHBUschmal As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHBUnormal As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHBUbreit As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpRuecken As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpOptik As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnOPT_Titel As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Karo As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Animal As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Streifen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Allover As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Uni As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnDrucken As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator3 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator1 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator2 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator4 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator5 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents grpDirekt As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents txtART As C1.Win.C1Ribbon.RibbonNumericBox
    Friend WithEvents txtSeite As C1.Win.C1Ribbon.RibbonNumericBox
    Friend WithEvents btnFilterReset As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents grpBuegel As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBUEohne As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBUEmit As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnIBU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Bunt As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Maritim As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Paisley As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator6 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnOPT_Tupfen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOPT_Blumen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator7 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnOPT_SW As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpStuetze As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHST As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSTU As C1.Win.C1Ribbon.RibbonToggleButton
End Class
End Namespace
