Namespace AIS
Partial Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lnkTAB As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTAU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTRV As System.Windows.Forms.LinkLabel
    Friend WithEvents btnARTInfo As System.Windows.Forms.Button
    Friend WithEvents C1SuperTooltip3 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents btnKDNInfo As System.Windows.Forms.Button
    Friend WithEvents btnKunde2 As System.Windows.Forms.Button
    Friend WithEvents K_rchstr As System.Windows.Forms.Label
    Friend WithEvents K_rchnam3 As System.Windows.Forms.Label
    Friend WithEvents K_rchnam2 As System.Windows.Forms.Label
    Friend WithEvents K_rchnam As System.Windows.Forms.Label
    Friend WithEvents K_www As System.Windows.Forms.LinkLabel
    Friend WithEvents K_mail As System.Windows.Forms.LinkLabel
    Friend WithEvents K_rchplz As System.Windows.Forms.Label
    Friend WithEvents K_rchlnd As System.Windows.Forms.Label
    Friend WithEvents K_Tel As System.Windows.Forms.Label
    Friend WithEvents K_Ansprech As System.Windows.Forms.Label
    Friend WithEvents K_VBN As System.Windows.Forms.Label
    Friend WithEvents K_rchort As System.Windows.Forms.Label
    Friend WithEvents lnkCupA As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkCupGH As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSCH As System.Windows.Forms.LinkLabel
    Friend WithEvents K_KDRCHEMAIL As System.Windows.Forms.LinkLabel
    Friend WithEvents K_mail2 As System.Windows.Forms.LinkLabel
    Friend WithEvents menListen As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menListeLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menListeSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cbxKDNR As C1.Win.C1List.C1Combo
    Friend WithEvents K_KDN As System.Windows.Forms.Label
    Friend WithEvents btnKundeNEU As System.Windows.Forms.Button
    Friend WithEvents lnkTWA As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkFLY As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTRI As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBAN As System.Windows.Forms.LinkLabel
    Friend WithEvents cbxLieferadresse As System.Windows.Forms.ComboBox
    Friend WithEvents lnkCAB As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkBUS As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKMV As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSRU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKRU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTRU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHRU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHST As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSTU As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSPC As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkVSH As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTSL As System.Windows.Forms.LinkLabel
End Class
End Namespace
