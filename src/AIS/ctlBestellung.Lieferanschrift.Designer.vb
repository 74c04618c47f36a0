Namespace AIS
Partial Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents K_aew As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblBestelltext As System.Windows.Forms.Label
    Friend WithEvents K_valtage As System.Windows.Forms.TextBox
    Friend WithEvents K_lifstr As System.Windows.Forms.TextBox
    Friend WithEvents K_liflnd As System.Windows.Forms.TextBox
    Friend WithEvents K_lifplz As System.Windows.Forms.TextBox
    Friend WithEvents K_lifort As System.Windows.Forms.TextBox
    Friend WithEvents K_lifnam As System.Windows.Forms.TextBox
    Friend WithEvents cbxNeulif As System.Windows.Forms.CheckBox
    Friend WithEvents lblLieferanschrift As System.Windows.Forms.Label
    Friend WithEvents K_gAuslieferung As System.Windows.Forms.CheckBox
    Friend WithEvents lblKDAufNr As System.Windows.Forms.Label
    Friend WithEvents K_kdaufnr As System.Windows.Forms.TextBox
    Friend WithEvents cbxManTfr As System.Windows.Forms.CheckBox
    Friend WithEvents K_Werbung As System.Windows.Forms.CheckBox
    Friend WithEvents cbxValtage As System.Windows.Forms.RadioButton
    Friend WithEvents K_TXT2 As System.Windows.Forms.TextBox
    Friend WithEvents K_TXT3 As System.Windows.Forms.TextBox
    Friend WithEvents btnKunde As System.Windows.Forms.Button
    Friend WithEvents btnBSTStatistik As System.Windows.Forms.Button
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents lnkSER As System.Windows.Forms.LinkLabel
    Friend WithEvents lvwArtikel As System.Windows.Forms.ListView
    Friend WithEvents imlArtikel As System.Windows.Forms.ImageList
    Friend WithEvents lnkPGR As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKatSeite As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRang As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLiefertermin As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMatZus As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkQual3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkQual2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkQual1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelPosKopf As System.Windows.Forms.Panel
    Friend WithEvents lnkHGR As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBigSize As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHSC As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHUE As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkNOS As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkUNI As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBLA As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkIBU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPUP As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHBU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBEA As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMAR As System.Windows.Forms.LinkLabel
    Friend WithEvents C1SuperTooltip2 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents lnkName As System.Windows.Forms.LinkLabel
End Class
End Namespace
