Namespace AIS
Partial Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents menMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menAnzeigen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menAendern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menLoeschen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menDrucken As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menVoransicht As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menMail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menKundenstamm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menSofortSenden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menMarkieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menManuellesSenden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menKopierenZA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menLayoutRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabKundendatenblatt As System.Windows.Forms.TabPage
    Friend WithEvents cbxBestellung As System.Windows.Forms.ComboBox
    Friend WithEvents btnSenden As System.Windows.Forms.Button
    Friend WithEvents btnAktualisieren As System.Windows.Forms.Button
    Friend WithEvents menDruckenListe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tabDirektAuftraege As System.Windows.Forms.TabPage
    Friend WithEvents menBestellinfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents dgAISKunden As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Private WithEvents dgPosBilder As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Private WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Private WithEvents dgDirektauftraege As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents menPDF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dsKunden As dsKunden
End Class
End Namespace
