Namespace AIS
Partial Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents cbxNAM As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents tabKunde As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpKunde As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cbxKunde As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents btnTWA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator9 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents C1SplitContainer1 As C1.Win.C1SplitContainer.C1SplitContainer
    Friend WithEvents C1PanelListe As C1.Win.C1SplitContainer.C1SplitterPanel
    Friend WithEvents C1PanelBild As C1.Win.C1SplitContainer.C1SplitterPanel
    Friend WithEvents lvwBilder As System.Windows.Forms.ListView
    Friend WithEvents imlBilder As System.Windows.Forms.ImageList
    Friend WithEvents grpView As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnViewListe As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnViewBild As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnViewTabBild As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonBottomToolBar1 As C1.Win.C1Ribbon.RibbonBottomToolBar
    Friend WithEvents RibbonTopToolBar1 As C1.Win.C1Ribbon.RibbonTopToolBar
    Friend WithEvents btnKRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSAI As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnSaiNOS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSaiPreview As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSaiMain As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnPBR_leer As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaGreenbay As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator121 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnQuaChlorresistent As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaXtraLife As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator1211 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnQuaElastan As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaViskose As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaBaumwolle As C1.Win.C1Ribbon.RibbonToggleButton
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
    Friend WithEvents RibbonSeparator81 As C1.Win.C1Ribbon.RibbonSeparator
End Class
End Namespace
