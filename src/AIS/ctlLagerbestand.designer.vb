Namespace AIS
Partial Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menLayoutReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LL As combit.Reporting.ListLabel
    Friend WithEvents dgBestand As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dgContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1Tooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents cbxDesign As System.Windows.Forms.CheckBox
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents grpPBR As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnWB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents tabAllgemein As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents btnSM As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSF As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnOP As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents grpCUP As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnCupA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupC As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupD As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupG As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCupLeer As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpPGR As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBikini As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTankini As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHerren As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnBadeanzug As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnStrand As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMixMatch As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpCOL As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnColBlack As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColBlue As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColMulti As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColYellow As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColGreen As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColWhite As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColBrown As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnColTurquoise As C1.Win.C1Ribbon.RibbonToggleButton

End Class
End Namespace
