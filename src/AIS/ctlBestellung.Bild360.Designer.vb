Namespace AIS
Partial Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lnkCUL As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTUP As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSTR As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSTK As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPLA As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPAI As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMARI As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKAR As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkGRA As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkFOT As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkETH As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBUN As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBLW As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBLU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkANI As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkALO As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSUC As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSCL As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBUE As System.Windows.Forms.LinkLabel
    Friend WithEvents grpHinweis As System.Windows.Forms.GroupBox
    Friend WithEvents rtbHinweis As System.Windows.Forms.RichTextBox
    Friend WithEvents P_PRDEND As Label
    Friend WithEvents lnkMAS As LinkLabel
    Friend WithEvents lblSale As Label
    Friend WithEvents lnkEZT As LinkLabel
    Friend WithEvents btnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRotate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents radMenu360 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents btn360_Left As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_Right As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btn360_Rear As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_Front As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_ZoomIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_ZoomOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_Side As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_Next As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_Prev As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn360_Rotate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents radMenuSerie As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents btnKaufen As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
