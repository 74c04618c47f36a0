Namespace AIS
Partial Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents C1SuperTooltip3 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents menMenu As ContextMenuStrip
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents menLayoutRestore As ToolStripMenuItem
    Friend WithEvents C1SuperTooltip2 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents tabKD As TabControl
    Friend WithEvents tabAllgemein As TabPage
    Friend WithEvents grpMarken As GroupBox
    Friend WithEvents pbxMarke4 As PictureBox
    Friend WithEvents pbxMarke3 As PictureBox
    Friend WithEvents pbxMarke2 As PictureBox
    Friend WithEvents pbxMarke1 As PictureBox
    Friend WithEvents grpUebersicht As GroupBox
    Friend WithEvents grpEinheit As GroupBox
    Friend WithEvents radWRT As RadioButton
    Friend WithEvents radMNG As RadioButton
    Friend WithEvents grpArtSelect As GroupBox
    Friend WithEvents radART_Alle As RadioButton
    Friend WithEvents radART_SOPO As RadioButton
    Friend WithEvents radART_NOS As RadioButton
    Friend WithEvents radART_MuM As RadioButton
    Friend WithEvents dgKD_Uebersicht As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grpSOPO As GroupBox
    Friend WithEvents grpWKZ As GroupBox
    Friend WithEvents grpKundentexte As GroupBox
    Friend WithEvents dgKundentext As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grpAdresse As GroupBox
    Friend WithEvents btnKDNInfo As Button
    Friend WithEvents txtKDRCHEMAIL As LinkLabel
    Friend WithEvents btnStorno As Button
    Friend WithEvents txtKDMAIL As LinkLabel
    Friend WithEvents btnKundendatenblatt As Button
    Friend WithEvents txtKDURL As LinkLabel
    Friend WithEvents lblWWW As Label
    Friend WithEvents lblMail As Label
    Friend WithEvents txtKDLndPlzOrt As TextBox
    Friend WithEvents txtKDNAM3 As TextBox
    Friend WithEvents txtKDSTR As TextBox
    Friend WithEvents txtKDNAM As TextBox
    Friend WithEvents txtKDNAM2 As TextBox
    Friend WithEvents tabCDH As TabPage
    Friend WithEvents tabWWW As TabPage
    Friend WithEvents tabGoogle As TabPage
    Friend WithEvents tabAuftrag As TabPage
    Friend WithEvents tabRechnung As TabPage
    Friend WithEvents tabOffeneAufPos As TabPage
    Friend WithEvents tabWerbung As TabPage
    Friend WithEvents tabFibu As TabPage
    Friend WithEvents tabRetouren As TabPage
    Friend WithEvents tabCharts As TabPage
    Friend WithEvents tabKD_Allgemein As C1.Win.C1Command.C1DockingTab
    Friend WithEvents tabKD_Uebersicht As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents tabKD_Bemerkung As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents tabKD_MyInfo As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents tabKD_Storelocator As C1.Win.C1Command.C1DockingTabPage
End Class
End Namespace
