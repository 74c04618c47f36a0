' Part of the ctlBestellung order-entry UserControl that moves edited article quantities from the
' grid back into the position and header views, and sums quantities and values for the order. It
' also validates the order header when the user changes tabs, and builds an HTML balloon tooltip
' comparing the current order with earlier seasons read from SQL Server. The tooltip handler and
' the customer-info button both call save_ArtGrid before kalk_Bestellung, so the totals they show
' include edits not yet written back. The remaining handlers keep the date and value fields
' consistent by enabling one field of each pair and disabling the other.
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1TrueDBGrid
Imports DevExpress.XtraEditors

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Public Sub save_ArtGrid()
        If P_ART.Text = "" Then Exit Sub
        ' Narrows the view to the positions of the current article. The rows of the view must come
        ' in the same order as the grid rows, because they are paired purely by position.
        dvartpos_art.RowFilter = "art=" & P_ART.Text
        ' With no matching positions, the method shows a message and writes nothing.
        If dvartpos_art.Count = 0 Then
            MsgBox("Fehler beim Sichern der Artikelmengen! -> Prüfen", MsgBoxStyle.SystemModal)
            Exit Sub
        End If

        Dim iCol As Integer
        Dim row As System.Data.DataRowView
        ' The counter is incremented before each use, so the first view row pairs with grid row 2,
        ' the second with row 3, and so on.
        Dim arow As Integer = 1 'Erste zeile ist Mengenzeile
        For Each row In dvartpos_art
            arow = arow + 1
            ' Grid columns 1 and 2 must match the colour and size table of the paired row. On a
            ' mismatch the method stops, but rows already processed keep their written values.
            If row("farbe") <> fgAuf(arow, 1) Or
                row("grotab") <> fgAuf(arow, 2) Then
                MsgBox("Fehler beim Sichern der Artikelmengen! -> Prüfen", MsgBoxStyle.SystemModal)
                Exit Sub
            End If

            ' The fifteen grid columns 4 to 18 map onto row columns 25 to 39 by a fixed offset of
            ' 21; for example, grid column 4 goes to column 25. Empty cells are stored as 0.
            For iCol = 4 To 18
                If fgAuf(arow, iCol) Is DBNull.Value Then
                    row(iCol + 21) = 0
                Else
                    row(iCol + 21) = fgAuf(arow, iCol)
                End If
            Next
        Next

        ' Artikelkopfinfo
        arow = dvkopf_art.Find(P_ART.Text)
        ' Find searches the sort key of dvkopf_art and returns -1 when the article is missing.
        If arow < 0 Then
            MsgBox("Fehler beim Finden Artikel in ARTKOPF!", MsgBoxStyle.SystemModal)
            Exit Sub
        Else
            With dvkopf_art(arow)
                ' Stores the selected index of the set combo, which is -1 when nothing is
                ' selected, together with the article order text.
                dvkopf_art(arow)("liefset") = cbxSET.SelectedIndex
                dvkopf_art(arow)("ArtBSTTXT") = P_ArtBSTTxt.Text
            End With
        End If

    End Sub
    Public Sub tabBestellung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabBestellung.SelectedIndexChanged
        ' Validation runs only outside display mode and only when moving to a tab whose TabIndex
        ' is above 1. The checks do not stop at the first failure, so several messages can appear
        ' in a row.
        If VWModus <> "DSP" And tabBestellung.SelectedTab.TabIndex > 1 Then
            ' A blank country becomes two spaces and a blank customer becomes "0", so the
            ' price-list calls always receive a value. Customer "0" sets the new-customer flag.
            If K_rchlnd.Text = "" Then K_rchlnd.Text = "  "
            If K_KDN.Text = "" Then K_KDN.Text = "0"

            If K_KDN.Text = "0" Then
                K_NeukundeKZ = True
            Else
                K_NeukundeKZ = False
            End If

            ' A True result from get_Preisliste is treated as failure and only reported; the tab
            ' change is kept.
            If get_Preisliste(cbxFIR, K_KDN.Text, cbxPBR.Text.Substring(0, 1), K_rchlnd.Text) Then
                MsgBox(String.Format(sprache("MSG010: Für den Kunden aus Land '{0}' konnte keine Preisliste ermittelt werden!"), K_rchlnd.Text), MsgBoxStyle.SystemModal, sprache("Fehler"))
            End If
            If chk_Preisliste(cbxSAI.Text.Substring(0, 2), cbxFIR, cbxPBR.Text.Substring(0, 1), K_rchlnd.Text, K_WAE, K_PRL, 0, 0) Then
                ' Each failed check sends the user back to the first tab before showing its
                ' message.
                tabBestellung.SelectedIndex = 0
                MsgBox(String.Format(sprache("MSG011: Für den Kunden aus Land '{0}' existiert keine gültige Preisliste!"), K_rchlnd.Text), MsgBoxStyle.Information + MsgBoxStyle.SystemModal, sprache("Fehler"))
            End If
            ' Both date checks compare only the date part, so time of day is ignored.
            If K_kdwdatvon.Value.Date > K_kdwdatbis.Value.Date Then
                tabBestellung.SelectedIndex = 0
                MsgBox(sprache("MSG014: Der Kundenwunschtermin BIS darf nicht vor dem KDW-Termin VON sein!"), MsgBoxStyle.Information + MsgBoxStyle.SystemModal, sprache("Fehler"))
            End If
            If K_kdwdatvon.Value.Date < Today Then
                tabBestellung.SelectedIndex = 0
                MsgBox(sprache("MSG032: Der Kundenwunschtermin VON darf nicht vor dem heutigen Tag liegen!"), MsgBoxStyle.Information + MsgBoxStyle.SystemModal, sprache("Fehler"))
            End If
            ' Erfassung Rechnungsadresse Email
            If VWModus = "NEW" Then
                ' The invoice e-mail prompt appears only for new orders billed to DE, AT, NL or BE
                ' with an empty e-mail field. No is the default button.
                If K_rchlnd.Text = "DE" OrElse K_rchlnd.Text = "AT" OrElse K_rchlnd.Text = "NL" OrElse K_rchlnd.Text = "BE" Then
                    If K_KDRCHEMAIL.Text.Trim = "" Then
                        If MsgBox(sprache("Kunde hat noch keine EMail für den PDF Rechnungsversand hinterlegt!" + vbCrLf + vbCrLf +
                                          "Ist die Rechnungsemail bekannt?"), _
                                           MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo + _
                                           MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, _
                                           sprache("Fehlende Rechnungsemail-Adresse!")) = vbYes Then
                            get_Rechnungsemail()
                        End If
                    End If
                End If
            End If
        End If
        ' This runs in every mode. On the tab with TabIndex 2, an empty article tree makes the
        ' scan box active and focused.
        If tabBestellung.SelectedTab.TabIndex = 2 Then
            If tvwArtikel.GetNodeCount(True) = 0 Then
                txtScan.Enabled = True
                txtScan.Focus()
            End If
        End If
    End Sub
    Public Sub get_Rechnungsemail()
        ' Merke Rechnungsemail des Kunden
        Dim y As New frmRechnungsemail

        ' All fields must be set before init, which runs before the modal dialog. The form is
        ' disposed once the dialog closes.
        y.intUSR = _AISUSR
        y.intFIR = _FIR
        y.intKDN = K_KDN.Text
        y.strRCHNAM = K_rchnam.Text
        y.strRCHORT = K_rchort.Text
        y.init()
        y.ShowDialog()
        y.Dispose()

    End Sub
    Public Sub btnBSTInfo_MouseEnter(sender As Object, e As EventArgs) Handles btnBSTInfo.MouseEnter, btnBSTInfo2.MouseEnter
        Dim iKDN As Integer
        Dim iSAI As Integer
        Dim iPBR As Integer
        Dim del_Wert As Decimal = 0
        Dim del_Menge As Integer = 0
        Dim akt_MENGE As Integer = 0

        ' Writes the grid back first, so the totals below include the current edits.
        save_ArtGrid()

        ' Val yields 0 for non-numeric text. The season comes from the first two characters of its
        ' combo and the branch from the first character of its combo.
        iKDN = Val(K_KDN.Text)
        iSAI = Val(cbxSAI.Text.Substring(0, 2))
        iPBR = Val(cbxPBR.Text.Substring(0, 1))

        ' Aktuelle Bestellung
        kalk_Bestellung(del_Wert, del_Menge, akt_MENGE)
        ' Customer 0 gets only the current order in the tooltip, with no database queries.
        If iKDN = 0 Then
            ToolTipText = "<table><tr><td><b>" & getDIC(dicPBR, cbxPBR.Text.Substring(0, 1)) & "&nbsp;&nbsp;</b></td><td style='Text-align:right'><b>" & sprache("Menge") & "</b></td><td style='Text-align:right'><b>" & sprache("Wert") & "</b></td></tr>" & _
                          "<tr><td>&nbsp;</td></tr>" & _
                          "<tr>" +
                          "<td> " & sprache("Aktuelle") & " " & sprache("Bestellung") & "&nbsp;&nbsp;</td><td style='Text-align:right'>" & del_Menge.ToString("#,##0") & " " & sprache("St.") & "&nbsp;&nbsp;</td><td style='text-align:right;'>" & del_Wert.ToString("###,###") & " " & K_WAE.Replace("EUR", "€") & "</td></tr>" & _
                          "</table>"
            C1SuperTooltip1.IsBalloon = True
            C1SuperTooltip1.SetToolTip(sender, ToolTipText)
            Exit Sub
        End If

        ' bisherige Bestellung aus AIS
        Dim iSaison As Integer = 0
        Dim mWert As Decimal = 0
        ' Sums quantity and value of this customer's orders for the chosen season and branch,
        ' excluding status 'L' and product groups at or above _PGR_Werbung. It uses the shared
        ' command and reader.
        sqlcmd.CommandText = vbCrLf + _
        "select sum(BPMNG) as BPMNG, sum(BPWRT) as BPWRT " + vbCrLf + _
        "from BSTKOPF " + vbCrLf + _
        "join BSTPOS on BKUSR=BPUSR And BKFIR=BPFIR And BKBST=BPBST " + vbCrLf + _
        "where BKKDN =@KDN and BKPBR=@PBR and BKKZSTATUS<>'L' and BPSAI=@SAI and BPPGR<@PGR" + vbCrLf
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New Data.SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = iKDN
        sqlcmd.Parameters.Add(New Data.SqlClient.SqlParameter("@SAI", SqlDbType.Int)).Value = iSAI
        sqlcmd.Parameters.Add(New Data.SqlClient.SqlParameter("@PBR", SqlDbType.Int)).Value = iPBR
        sqlcmd.Parameters.Add(New Data.SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
        Try
            reader = sqlcmd.ExecuteReader()
            If reader.Read Then
                ' SUM over no rows returns NULL, so both totals then stay 0.
                If Not reader.IsDBNull(0) Then
                    iSaison = reader.GetDecimal(0)
                End If
                If Not reader.IsDBNull(1) Then
                    mWert = reader.GetDecimal(1)
                End If
            End If
        Catch ex As Exception
            ' On a query error the tooltip shows the message instead. Finally still closes the
            ' reader.
            C1SuperTooltip1.SetToolTip(sender, "Fehler bei der Statistikermittlung aufgetreten!" & vbCrLf & vbCrLf & ex.Message)
            Exit Sub
        Finally
            reader.Close()
        End Try

        ' vorherige Abrechnungen
        Dim mySql As String = vbCrLf + _
        "select APSAI, sum(APMNG) as APMNG, sum(APEUR) as APEUR " + vbCrLf + _
        "from LJAufPos " + vbCrLf + _
        "join LJAufKopf on APAUFKEY=AKAUFKEY " + vbCrLf + _
        "where AKKDN=@KDN and APPGR<@PGR and APPBR=@PBR and APSAI<@SAI " + vbCrLf + _
        "group by APSAI " + vbCrLf + _
        "union all " + vbCrLf + _
        "select APSAI, sum(APMNG) as APMNG, sum(APEUR) as APEUR " + vbCrLf + _
        "from VJAufPos " + vbCrLf + _
        "join VJAufKopf on APAUFKEY=AKAUFKEY " + vbCrLf + _
        "where AKKDN=@KDN and APPGR<@PGR and APPBR=@PBR and APSAI<@SAI " + vbCrLf + _
        "group by APSAI " + vbCrLf + _
        "union all " + vbCrLf + _
        "select APSAI, sum(APMNG) as APMNG, sum(APEUR) as APEUR " + vbCrLf + _
        "from HJAufPos " + vbCrLf + _
        "join HJAufKopf on APAUFKEY=AKAUFKEY " + vbCrLf + _
        "where AKKDN=@KDN and APPGR<@PGR and APPBR=@PBR and APSAI<@SAI " + vbCrLf + _
        "group by APSAI " + vbCrLf + _
        "order by APSAI desc" + vbCrLf
        Dim altCMD As SqlClient.SqlCommand
        Dim altreader As SqlClient.SqlDataReader = Nothing
        ' A separate command on _sqlcon keeps the shared sqlcmd and its parameters untouched.
        altCMD = New Data.SqlClient.SqlCommand(mySql, _sqlcon)
        With altCMD
            .Parameters.Clear()
            .Parameters.Add(New Data.SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = iKDN
            .Parameters.Add(New Data.SqlClient.SqlParameter("@SAI", SqlDbType.Int)).Value = iSAI
            .Parameters.Add(New Data.SqlClient.SqlParameter("@PBR", SqlDbType.Int)).Value = iPBR
            .Parameters.Add(New Data.SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
        End With
        Dim altText As String = ""
        Try
            altreader = altCMD.ExecuteReader
            While altreader.Read
                ' Each result row becomes one HTML table row. DirectCast expects the quantity sum
                ' as Integer and the value sum as Decimal.
                altText = altText + "<tr><td> " & sprache("Saison") & " " & altreader.GetValue(altreader.GetOrdinal("APSAI")).ToString + "&nbsp;&nbsp;</td><td style='Text-align:right'>" & DirectCast(altreader.GetValue(altreader.GetOrdinal("APMNG")), Integer).ToString("#,##0") & " " & sprache("St.") & "&nbsp;&nbsp;</td><td style='text-align:right;'>" & DirectCast(altreader.GetValue(altreader.GetOrdinal("APEUR")), Decimal).ToString("###,##0") & " " & K_WAE.Replace("EUR", "€") & "</td></tr>"
            End While
        Catch ex As Exception
            ' Errors here go to a message box. The tooltip is still built from the rows read so
            ' far.
            MsgBox(ex.Message, MsgBoxStyle.SystemModal)
        Finally
            If altreader IsNot Nothing Then
                altreader.Close()
                altreader.Dispose()
            End If
            altCMD.Dispose()
        End Try

        ' Layout: a header with the branch name, then the current order, then the current season
        ' from AIS, a blank row and the earlier seasons. "EUR" is shown as "€".
        ToolTipText = "<table><tr><td><b>" & getDIC(dicPBR, cbxPBR.Text.Substring(0, 1)) & "&nbsp;&nbsp;&nbsp;" & sprache("AE") & "&nbsp;&nbsp;</b></td><td style='Text-align:right'><b>" & sprache("Menge") & "</b></td><td style='Text-align:right'><b>" & sprache("Wert") & "</b></td></tr>" & _
                      "<tr><td>&nbsp;</td></tr>" & _
                      "<tr>" + _
                      "<td> " & sprache("Aktuelle") & " " & sprache("Bestellung") & "&nbsp;&nbsp;</td><td style='Text-align:right'>" & del_Menge.ToString("#,##0") & " " & sprache("St.") & "&nbsp;&nbsp;</td><td style='text-align:right;'>" & del_Wert.ToString("###,##0") & " " & K_WAE.Replace("EUR", "€") & "</td></tr>" + _
                      "<tr>" + _
                      "<td> " & sprache("Saison") & " " & cbxSAI.Text.Substring(0, 2) & " (AIS) " & "&nbsp;&nbsp;</td><td style='Text-align:right'>" & iSaison.ToString("#,##0") & " " & sprache("St.") & "&nbsp;&nbsp;</td><td style='text-align:right;'>" & mWert.ToString("###,##0") & " " & K_WAE.Replace("EUR", "€") & "</td></tr>" + _
                      "<tr><td>&nbsp;</td></tr>" + _
                      altText + _
                      "</table>"
        C1SuperTooltip1.IsBalloon = True
        C1SuperTooltip1.SetToolTip(sender, ToolTipText)

    End Sub
    Public Sub btnKunde_Click(sender As Object, e As EventArgs) Handles btnKunde.Click, btnKunde2.Click   ' Kundeninformation
        ' Only a numeric customer number of exactly seven characters opens the info dialog.
        If K_KDN.Text.Length = 0 Then Exit Sub
        If Not IsNumeric(K_KDN.Text) Then Exit Sub
        If K_KDN.Text.Length <> 7 Then Exit Sub
        save_ArtGrid()
        Dim x As New frmKDNInfo
        x.Text = sprache("Kundeninformation") & " " & sprache("zu") & " " & K_rchnam.Text.Trim & ", " & K_rchplz.Text.Trim & " " & K_rchort.Text.Trim
        x.FIR = cbxFIR
        x.PBR = cbxPBR.Text.Substring(0, 1)
        x.KDN = K_KDN.Text
        ' The dialog receives the current order value and quantity. The advertising quantity goes
        ' to a literal and is discarded.
        kalk_Bestellung(x.Bestellung_wrt, x.Bestellung_mng, 0)
        x.Bestellung_wae = K_WAE
        x.ShowDialog()
        x.Dispose()
    End Sub
    ''' <summary>
    ''' The P_ART parameter hides the P_ART textbox inside this method; 0 means all articles. For
    ''' example, menge01=2, lp01=10, menge02=1 and lp02=12 give a quantity of 3 and a value of 32.
    ''' </summary>
    Public Sub kalk_Bestellung(ByRef total_Wrt As Decimal, ByRef total_Mng As Decimal, ByRef total_WerbeMng As Decimal, Optional ByVal P_ART As Integer = 0)
        ' Betragberechnung total_Wrt, total_Mng
        total_Wrt = 0
        total_Mng = 0
        total_WerbeMng = 0
        For Each r In dsBestellung.ARTPOS
            If P_ART = 0 OrElse r.art = P_ART Then
                total_Mng = total_Mng + r.menge01 + r.menge02 + r.menge03 + r.menge04 + r.menge05 + r.menge06 + r.menge07 + r.menge08 + r.menge09 + r.menge10 + r.menge11 + r.menge12 + r.menge13 + r.menge14 + r.menge15
                total_Wrt = total_Wrt + r.menge01 * r.lp01 + r.menge02 * r.lp02 + r.menge03 * r.lp03 + r.menge04 * r.lp04 + r.menge05 * r.lp05 + r.menge06 * r.lp06 + r.menge07 * r.lp07 + r.menge08 * r.lp08 + r.menge09 * r.lp09 + r.menge10 * r.lp10 + r.menge11 * r.lp11 + r.menge12 * r.lp12 + r.menge13 * r.lp13 + r.menge14 * r.lp14 + r.menge15 * r.lp15
            End If
        Next
        ' Menge Werbemittel
        For Each r In DsBestellung1.Werbung
            ' Deleted advertising rows are skipped, because reading fields of a deleted row
            ' throws.
            If r.RowState <> DataRowState.Deleted Then
                total_WerbeMng = total_WerbeMng + r.mng
            End If
        Next
    End Sub
    Public Sub K_auslifdat_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles K_auslifdat.ValueChanged
        If cbxAuslifdat.CheckState = CheckState.Checked Then
            ' While the checkbox is ticked, the wish window runs from the delivery start to the
            ' day before the same date a month later; for example, 15 March gives 15 March to 14
            ' April.
            K_kdwdatvon.Value = K_auslifdat.Value
            K_kdwdatbis.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, K_kdwdatvon.Value))
        End If
    End Sub
    Public Sub cbxStartAuslief_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxAuslifdat.CheckedChanged
        If cbxAuslifdat.CheckState = CheckState.Checked Then
            K_auslifdat.Enabled = True
        Else
            K_auslifdat.Enabled = False
        End If
        ' Exactly one of the delivery start date and the wish-date-from field is editable.
        K_kdwdatvon.Enabled = Not K_auslifdat.Enabled
    End Sub
    Public Sub cbxValtage_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxValtage.CheckedChanged
        If cbxValtage.Checked Then
            K_valtage.Enabled = True
            ' Value days and value date exclude each other. Unchecking one box does not re-enable
            ' the other, and the cascaded CheckedChanged on the other box does nothing when it
            ' becomes unchecked.
            cbxValdat.Checked = False
            K_valdat.Enabled = False
        End If
    End Sub
    Public Sub cbxValdat_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxValdat.CheckedChanged
        If cbxValdat.Checked Then
            cbxValtage.Checked = False
            K_valtage.Enabled = False
            K_valdat.Enabled = True
        End If
    End Sub


End Class
End Namespace
