Namespace AIS
Partial Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents tabBestellung As System.Windows.Forms.TabControl
    Friend WithEvents tpBstKopf As System.Windows.Forms.TabPage
    Friend WithEvents lblKDVerbund As System.Windows.Forms.Label
    Friend WithEvents cbxLiefertermin As System.Windows.Forms.ComboBox
    Friend WithEvents cbxNachlif As System.Windows.Forms.CheckBox
    Friend WithEvents K_auslifdat As System.Windows.Forms.DateTimePicker
    Friend WithEvents K_kdwdatvon As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbxSAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbxPBR As System.Windows.Forms.ComboBox
    Friend WithEvents K_kdwdatbis As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTelefon As System.Windows.Forms.Label
    Friend WithEvents btnKundendatenblatt As System.Windows.Forms.Button
    Friend WithEvents cbxAuslifdat As System.Windows.Forms.CheckBox
    Friend WithEvents lblWWW As System.Windows.Forms.Label
    Friend WithEvents lblKdn As System.Windows.Forms.Label
    Friend WithEvents lblRechnungsanschrift As System.Windows.Forms.Label
    Friend WithEvents lblBestellung As System.Windows.Forms.Label
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents lblAnsprechpartner As System.Windows.Forms.Label
    Friend WithEvents lblSaison As System.Windows.Forms.Label
    Friend WithEvents lblPBR As System.Windows.Forms.Label
    Friend WithEvents lblKDWTermin As System.Windows.Forms.Label
    Friend WithEvents lblVbn As System.Windows.Forms.Label
    Friend WithEvents lblBISw As System.Windows.Forms.Label
    Friend WithEvents lblLiefertermin As System.Windows.Forms.Label
    Friend WithEvents btnLetzteKDN As System.Windows.Forms.Button
    Friend WithEvents tpBstPos As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents btnArtikelsuche As System.Windows.Forms.Button
    Friend WithEvents btnFlyer As System.Windows.Forms.Button
    Friend WithEvents txtScan As System.Windows.Forms.TextBox
    Friend WithEvents cbxBSTSort As System.Windows.Forms.ComboBox
    Friend WithEvents tvwArtikel As System.Windows.Forms.TreeView
    Friend WithEvents btnLBTermin As System.Windows.Forms.Button
    Friend WithEvents btnLBUpdate As System.Windows.Forms.Button
    Friend WithEvents btnLBSofort As System.Windows.Forms.Button
    Friend WithEvents pbxBild As System.Windows.Forms.PictureBox
    Friend WithEvents fgAuf As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnBSTInfo As System.Windows.Forms.Button
    Friend WithEvents cbxSET As System.Windows.Forms.ComboBox
    Friend WithEvents P_ArtBSTTxt As System.Windows.Forms.TextBox
    Friend WithEvents btnPOSLoeschen As System.Windows.Forms.Button
    Friend WithEvents lblSET As System.Windows.Forms.Label
    Friend WithEvents P_ART As System.Windows.Forms.Label
    Friend WithEvents P_Artbez As System.Windows.Forms.Label
    Friend WithEvents tpBstEnde As System.Windows.Forms.TabPage
    Friend WithEvents btnBSTInfo2 As System.Windows.Forms.Button
    Friend WithEvents txtManPrc As System.Windows.Forms.TextBox
    Friend WithEvents K_valdat As System.Windows.Forms.DateTimePicker
    Friend WithEvents K_TXT1 As System.Windows.Forms.TextBox
    Friend WithEvents cbxValdat As System.Windows.Forms.RadioButton
    Friend WithEvents K_Zusatz As System.Windows.Forms.CheckBox
    Friend WithEvents cbxManPrc As System.Windows.Forms.CheckBox
End Class
End Namespace
