' Dialog that labels its option checkboxes, group boxes and buttons with texts looked up by key
' from Spracheinstellungen.sprache when it loads. It then closes with OK when btnPDF is clicked or
' Cancel when btnAbbrechen is clicked, leaving the caller to act on the result.
Namespace AIS
Public Class frmBestellinfo
    Public Sub frmBestellinfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        set_sprache()
    End Sub
    Public Sub set_sprache()
        Me.Text = Spracheinstellungen.sprache("Bestellinfo")
        Me.grpOptionen.Text = Spracheinstellungen.sprache("Optionen")
        Me.grpStatistiken.Text = Spracheinstellungen.sprache("Statistiken")
        Me.grpBemerkung.Text = Spracheinstellungen.sprache("Bemerkung")
        Me.chkPreise.Text = Spracheinstellungen.sprache("Preise")
        Me.chkGroessen.Text = Spracheinstellungen.sprache("Größenspiegel")
        Me.chkPGR.Text = Spracheinstellungen.sprache("Produktgruppe")
        Me.chkLIT.Text = Spracheinstellungen.sprache("Liefertermin")
        ' This caption joins two looked-up texts with a space.
        Me.chkEAN.Text = Spracheinstellungen.sprache("EAN") & " " & Spracheinstellungen.sprache("Artikelliste")
        Me.chkARTPIC.Text = Spracheinstellungen.sprache("Artikelbilder")
        Me.btnAbbrechen.Text = Spracheinstellungen.sprache("Abbrechen")

    End Sub

    Public Sub OK_Button_Click(sender As Object, e As EventArgs) Handles btnPDF.Click
        ' Setting DialogResult before Close lets a ShowDialog caller read which button closed the
        ' form; btnPDF counts as OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles btnAbbrechen.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
