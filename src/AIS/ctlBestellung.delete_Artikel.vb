' Deletes an article from the order data set after a confirmation prompt, then resets the article
' detail area. delete_Artikel removes the matching ARTKOPF and ARTPOS rows and commits the
' removals locally. It then calls hide_Artikel to clear and hide the article controls, and
' cbxBSTsort_refresh(0) to rebuild the listing.
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1List
Imports combit.ListLabel29
Imports Microsoft.VisualBasic.FileIO.FileSystem

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    '= Einstellung wie Bestellungen aufgeteilt und angezeigt werden sollen


    Public Sub hide_Artikel()

        '=================
        'Setzt alle Elemente wieder auf false (hide)
        '================
        Me.P_ART.Text = ""
        ' P_ART is cleared but kept visible, unlike the other elements reset here.
        Me.P_ART.Visible = True
        ' ToList copies the LinkLabels in PanelPosKopf before hiding each one.
        Me.PanelPosKopf.Controls.OfType(Of LinkLabel).ToList().ForEach(Sub(e) e.Visible = False)
        Me.lblSET.Visible = False
        Me.cbxSET.Visible = False
        Me.P_ArtBSTTxt.Visible = False
        Me.P_Artbez.Text = ""
        Me.P_Artbez.Visible = False
        Me.fgAuf.Visible = False
        Me.pbxBild.Visible = False
        Me.btnARTInfo.Visible = False
        Me.btnPOSLoeschen.Visible = False
        Me.btn360.Visible = False
        Me.btnSerie.Visible = False
        Me.btnBSTInfo.Visible = False
        Me.btnKunde2.Visible = False
        Me.btnLBUpdate.Visible = False
        Me.btnLBSofort.Visible = False
        Me.btnLBTermin.Visible = False

    End Sub

    Public Sub delete_Artikel(ByVal ART As Integer)

        ' No is the default button, and answering No leaves every table unchanged.
        If MsgBox(String.Format(sprache("MSG031: Soll der Artikel {0} wirklich gelöscht werden?"), ART.ToString), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.SystemModal, sprache("Löschen")) = MsgBoxResult.No Then Exit Sub

        'Im Kopf
        Dim row As DataRow
        ' The filter is built from the integer; for example, ART 4711 gives "art = 4711". Select
        ' returns an array, so rows can be deleted while looping over it.
        For Each row In Me.dsBestellung.ARTKOPF.Select("art = " + ART.ToString)
            row.Delete()
        Next
        'In der Tabelle
        For Each row In Me.dsBestellung.ARTPOS.Select("art = " + ART.ToString)
            row.Delete()
        Next

        ' AcceptChanges drops the deleted rows entirely, so no pending deletion remains for a
        ' later update to send.
        Me.dsBestellung.ARTKOPF.AcceptChanges()
        Me.dsBestellung.ARTPOS.AcceptChanges()

        ' ---obersten Komponentensatz ohne Daten erzeugen, falls Zeile gelöscht wurde
        hide_Artikel()
        cbxBSTsort_refresh(0)


    End Sub
End Class
End Namespace
