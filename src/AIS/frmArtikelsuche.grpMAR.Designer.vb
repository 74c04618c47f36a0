Namespace AIS
Partial Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnHBUnormal As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHBUbreit As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpRuecken As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnHRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnKRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonTopToolBar1 As C1.Win.C1Ribbon.RibbonTopToolBar
    Friend WithEvents lblAnzahl As Label
    Friend WithEvents btnSCLmit As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnPUP As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSPC As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSUC As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator11 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnSRU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator12 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnQuaElastan As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaXtraLife As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaGreenbay As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSST As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnKMV As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator13 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnVSH_VSA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator14 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cbxLIT As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents btnKinder As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents cbxSORT As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents btnSORT_ART As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents btnSORT_TOP As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator15 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnSORT_NAME As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator16 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnEZT_Oberteil As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnEZT_Hose As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator17 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents grpAlle As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnALLE As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaChlorresistent As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnQuaBaumwolle As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator121 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnQuaViskose As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpKOL As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnMain As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnPreview As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpMAR As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnMAR_SM As C1.Win.C1Ribbon.RibbonToggleButton
End Class
End Namespace
