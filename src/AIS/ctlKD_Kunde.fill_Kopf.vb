Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Loads customer KDN: the header (address, contact, conditions, accounting), then the page
    ''' of the selected tab. Tab changes and the overview's option buttons call it again.
    ''' </summary>
    Public Sub fill(ByVal KDN As Integer)
        ' The designer's checked option buttons and the first tab raise their events before init,
        ' with no customer yet.
        If KDN = 0 Then Exit Sub
        ' The number is stored on the control and the grid's Tag before any page is filled, so the
        ' header and whichever page is loaded below refer to the same customer; fill_KD_Uebersicht
        ' sets the Tag again itself.
        Me.KDN = KDN
        dgKD_Uebersicht.Tag = KDN

        ' The header runs first because the WWW, Google and Charts branches and the title below
        ' read rowKunde, which fill_Kopf sets; for an unknown customer that is a blank row.
        fill_Kopf(KDN)

        ' Only the page of the selected tab is loaded here; the other pages are not touched by
        ' this call.
        Select Case tabKD.SelectedTab.Name
            Case tabAllgemein.Name
                fill_KD_Uebersicht(KDN)
                fill_Kundentext(KDN)
                fill_WKZ_SOPO(KDN)
                ' The CRM page inside the general tab is loaded only when its own inner tab is the
                ' selected one.
                If tabKD_Allgemein.SelectedTab.Name = tabKD_MyInfo.Name Then CtlKD_CRM1.fill(KDN)
            Case tabCDH.Name
                ' This page takes the customer number as text, with an empty second argument.
                CtlKD_CDH1.fill(KDN.ToString, "")
            Case tabPRL.Name
                CtlKD_PRL1.fill(KDN)
            Case tabB2B.Name
                CtlKD_B2B1.fill(get_B2BLink(KDN))
            Case tabWWW.Name
                CtlKD_WWW1.fill(get_WebLink(rowKunde.KDWWW))
            Case tabGoogle.Name
                CtlKD_Google1.fill(get_KartenLink(rowKunde.KDSTR, rowKunde.KDPLZ, rowKunde.KDORT, rowKunde.KDLND))
            Case tabAuftrag.Name
                CtlKD_Auftrag1.fill(KDN)
            Case tabLieferung.Name
                CtlKD_Lieferung1.fill(KDN)
            Case tabRechnung.Name
                CtlKD_Rechnung1.fill(KDN)
            Case tabOffeneAufPos.Name
                CtlKD_OffeneAufPos1.fill(KDN)
            Case tabAufPosDel.Name
                CtlKD_AufPosDel1.fill(KDN)
            Case tabWerbung.Name
                CtlKD_Werbung1.fill(KDN)
            Case tabFibu.Name
                CtlKD_Fibu1.fill(KDN)
            Case tabRetouren.Name
                CtlKD_Retouren1.fill(KDN)
            Case tabCharts.Name
                ' The chart page only receives the number and name here; this branch calls no fill
                ' method.
                CtlKD_Chart1.KDN = KDN.ToString
                CtlKD_Chart1.KDNAM = rowKunde.KDNAM
        End Select

        ' For an unknown customer KDNAM is "", so the title is the number followed by a space.
        set_Titel(KDN.ToString & " " & rowKunde.KDNAM)
        ' init hides the page until a customer is loaded.
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' The customer's master data (its first product area), accounting totals and note button.
    ''' </summary>
    Sub fill_Kopf(ByVal KDN As Integer)
        ' TOP 1 with order by KPPBR picks the KUNDEN_PBR row with the lowest KPPBR when the
        ' customer has several. The left joins keep the customer without PBR, group, association
        ' or accounting rows, leaving those columns NULL. KFMAHNST3 adds levels 3 and 4, and in
        ' SQL the sum is NULL if either level is NULL.
        sqlcmd.CommandText = "
select TOP 1 KDKDN,rtrim(KDNAM) as KDNAM,rtrim(KDNAM2) as KDNAM2,rtrim(KDNAM3) as KDNAM3,rtrim(KDSTR) as KDSTR,rtrim(KDLND) as KDLND,rtrim(KDPLZ) as KDPLZ,rtrim(KDORT) as KDORT,
rtrim(KPANSPR) as KPANSPR,rtrim(KPTELVW)+' '+rtrim(KPTELNR) as KPTELNR,KPKDNGRP,rtrim(KGBEZ) as KGBEZ,rtrim(KPWERBEKZ) as KPWERBEKZ,rtrim(VBNAM) as VBNAM,KDAKTDAT,
KFOFFEN,KFWAE,KFMAHNST1,KFMAHNST2,KFMAHNST3+KFMAHNST4 as KFMAHNST3,KFGUTHABEN,KFLMAHNDAT,
rtrim(KDWWW) as KDWWW,rtrim(KDHVEMAIL) as KDHVEMAIL,rtrim(KDRCHEMAIL) as KDRCHEMAIL,rtrim(KPSOPO) as KPSOPO,KPPRL,KPRABATT,KPZBD,KPVALUTA,rtrim(KPUID) as KPUID
from KUNDEN
left join KUNDEN_PBR on KPFIR=@FIR and KPKDN=KDKDN
left join KUNDENGRUPPE on KGKDNGRP=KPKDNGRP
left join VERBAND on VBFIR=KPFIR and VBPBR=KPPBR and VBVBN=KPVBN
left join KUNDENFIBU on KFFIR=@FIR and KFKDN=KDKDN
where KDKDN=@KDN
order by KPPBR
"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        ' Clearing first keeps only this customer's row in the table, so dsKD.Kunde(0) below is
        ' that row.
        dsKD.Kunde.Clear()
        datenadapter.Fill(dsKD.Kunde)
        If dsKD.Kunde.Count = 0 Then
            ' NewKundeRow is not added to the table; the detached row carries the number, an empty
            ' name, and whatever the loop below assigns to its other columns.
            rowKunde = dsKD.Kunde.NewKundeRow()
            rowKunde.KDKDN = KDN
            rowKunde.KDNAM = ""
        Else
            rowKunde = dsKD.Kunde(0)
        End If
        ' NULL from the left joins becomes the type's empty value, as Dbget gives it, so the
        ' printout can read every column.
        For Each col As DataColumn In dsKD.Kunde.Columns
            If rowKunde.IsNull(col) Then
                If col.DataType Is GetType(String) Then
                    rowKunde(col) = ""
                ElseIf col.DataType Is GetType(Date) Then
                    rowKunde(col) = Date.MinValue
                Else
                    ' Numeric columns get zero of their own type, for example 0 as Decimal; a
                    ' Boolean column would get False.
                    rowKunde(col) = Convert.ChangeType(0, col.DataType)
                End If
            End If
        Next

        txtKDNAM.Text = Text_von(rowKunde, "KDNAM")
        txtKDNAM2.Text = Text_von(rowKunde, "KDNAM2")
        txtKDNAM3.Text = Text_von(rowKunde, "KDNAM3")
        txtKDSTR.Text = Text_von(rowKunde, "KDSTR")
        txtKDLndPlzOrt.Text = Text_von(rowKunde, "KDLND") & " " & Text_von(rowKunde, "KDPLZ") & " " & Text_von(rowKunde, "KDORT")
        txtKDMAIL.Text = Text_von(rowKunde, "KDHVEMAIL")
        txtKDRCHEMAIL.Text = Text_von(rowKunde, "KDRCHEMAIL")
        txtKDURL.Text = Text_von(rowKunde, "KDWWW")
        txtKDURL.Links.Clear()
        ' The link area covers characters 0 to 74 of the label and carries the label text as its
        ' link data.
        txtKDURL.Links.Add(0, 75, txtKDURL.Text)

        lblAnsprechpartner.Text = Text_von(rowKunde, "KPANSPR")
        lblTelefon.Text = Text_von(rowKunde, "KPTELNR")
        lblKundengruppe.Text = Text_von(rowKunde, "KGBEZ")
        lblVerband.Text = Text_von(rowKunde, "VBNAM")
        lblSonderposten.Text = Text_von(rowKunde, "KPSOPO")
        ' The quoted percent sign is a literal, so the value is not multiplied by 100: 12.5 shows
        ' as "12.50 %".
        lblRabatt.Text = Text_von(rowKunde, "KPRABATT", "0.00 '%'")
        lblZahlungsbedingung.Text = Text_von(rowKunde, "KPZBD") & " " & sprache("Tage")
        lblValuta.Text = Text_von(rowKunde, "KPVALUTA") & " " & sprache("Tage")
        lblKPUID.Text = Text_von(rowKunde, "KPUID")
        lblSTATUS.Text = Text_von(rowKunde, "KPWERBEKZ")

        ' The leading space separates amount and currency. With "#,##0.00", 1234.5 is shown as
        ' "1,234.50" followed by the currency text, using the separators of the current culture.
        Dim WAE As String = " " & Text_von(rowKunde, "KFWAE")
        lblKFOFFEN.Text = Text_von(rowKunde, "KFOFFEN", "#,##0.00") & WAE
        lblKFMAHNST1.Text = Text_von(rowKunde, "KFMAHNST1", "#,##0.00") & WAE
        lblKFMAHNST2.Text = Text_von(rowKunde, "KFMAHNST2", "#,##0.00") & WAE
        lblKFMAHNST3.Text = Text_von(rowKunde, "KFMAHNST3", "#,##0.00") & WAE
        lblKFGUTHABEN.Text = Text_von(rowKunde, "KFGUTHABEN", "#,##0.00") & WAE
        ' A missing dunning date holds Date.MinValue after the loop above, and Text_von turns that
        ' into "".
        lblKFLMAHNDAT.Text = Text_von(rowKunde, "KFLMAHNDAT", "d")

        ' The note button shows what is stored for the customer, as after editing the note.
        Dim Note_Text As String = ""
        Dim Note_Tooltip As String = ""
        Dim Note_Image As Image = Nothing
        get_NoteInfo(_FIR, KDN, 0, 0, Note_Text, Note_Tooltip, Note_Image)
        btnKDNInfo.BackgroundImage = Note_Image
        btnKDNInfo.Text = Note_Text
        C1SuperTooltip3.SetToolTip(btnKDNInfo, Note_Tooltip)
    End Sub

    ''' <summary>A column of the customer row as text ("" for NULL or no date), optionally formatted.</summary>
    Private Function Text_von(ByVal row As DataRow, ByVal Spalte As String, Optional ByVal Format As String = "") As String
        ' Date.MinValue is the placeholder the null-filling loop writes, so it counts as no date.
        ' For non-date values the Equals call is simply false.
        If row.IsNull(Spalte) OrElse Date.MinValue.Equals(row(Spalte)) Then Return ""
        If Format = "" Then Return row(Spalte).ToString.TrimEnd
        ' A format applies only to numeric and date columns, because String does not implement
        ' IFormattable and the cast would fail. A Nothing provider means the current culture is
        ' used.
        Return CType(row(Spalte), IFormattable).ToString(Format, Nothing)
    End Function

    ''' <summary>The customer's internal remarks (text type AIS), newest first, one line a row.</summary>
    Sub fill_Kundentext(ByVal KDN As Integer)
        ' Ordering by date descending and then by KTZEILE keeps the lines of one entry in their
        ' order, with the newest entries on top.
        sqlcmd.CommandText = "select KTVRGDAT,KTTEXT from KUNDENTEXT where KTFIR=@FIR and KTKDN=@KDN and KTTXTART='AIS' order by KTVRGDAT desc, KTZEILE"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        dsKD.Kundentext.Clear()
        datenadapter.Fill(dsKD.Kundentext)

        Dim colDatum As Integer = -1
        Dim colText As Integer = -1
        ' The date and text columns are located by name, so their position in the grid layout can
        ' change.
        For c As Integer = 0 To dgKundentext.Cols.Count - 1
            If dgKundentext.Cols(c).Name = "KTVRGDAT" Then colDatum = c
            If dgKundentext.Cols(c).Name = "KTTEXT" Then colText = c
        Next
        ' Setting the row count resizes the grid to the fixed rows plus one row per text line. For
        ' example, 1 fixed row and 5 lines give 6 rows, and rows left from a previous customer are
        ' dropped.
        dgKundentext.Rows.Count = dgKundentext.Rows.Fixed + dsKD.Kundentext.Count
        For i As Integer = 0 To dsKD.Kundentext.Count - 1
            Dim r As Integer = dgKundentext.Rows.Fixed + i
            dgKundentext(r, colDatum) = dsKD.Kundentext(i).KTVRGDAT.ToShortDateString
            dgKundentext(r, colText) = dsKD.Kundentext(i).KTTEXT
        Next
    End Sub

    ''' <summary>
    ''' The advertising-subsidy credits (invoice positions of the groups above the advertising
    ''' group) and the special-lot orders (intake way 901) of the customer.
    ''' </summary>
    Sub fill_WKZ_SOPO(ByVal KDN As Integer)
        ' RPPGR > @PGR_WERBUNG takes the groups above the threshold. The overview counts only
        ' groups below it, so the two views never share a position. Only the LJ and VJ invoice
        ' tables are read, and sums are per date, season, group and currency.
        sqlcmd.CommandText = "
select RKRCHDAT,RPSAI,rtrim(PGBEZ) as PGBEZ,sum(RPWAE) as RPWAE,RKWAEKZ from LJRECHKOPF join LJRECHPOS on RKRCHKEY=RPRCHKEY left join PRODUKTGRUPPE on PGPGR=RPPGR
where RKFIR=@FIR and RKKDN=@KDN and RPPGR>@PGR_WERBUNG group by RKRCHDAT,RPSAI,PGBEZ,RKWAEKZ
union all
select RKRCHDAT,RPSAI,rtrim(PGBEZ) as PGBEZ,sum(RPWAE) as RPWAE,RKWAEKZ from VJRECHKOPF join VJRECHPOS on RKRCHKEY=RPRCHKEY left join PRODUKTGRUPPE on PGPGR=RPPGR
where RKFIR=@FIR and RKKDN=@KDN and RPPGR>@PGR_WERBUNG group by RKRCHDAT,RPSAI,PGBEZ,RKWAEKZ
order by RKRCHDAT desc
"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung
        DsKundenstamm.Kunden_WKZ.Clear()
        datenadapter.Fill(DsKundenstamm.Kunden_WKZ)

        ' AKAEW=901 is the same intake way as the SOPO option in the overview. Unlike the query
        ' above, this one also reads the HJ order tables and binds no group threshold.
        sqlcmd.CommandText = "
select AKBESTDAT,APSAI,sum(APWAE) as APWAE,AKWAEKZ from LJAUFKOPF join LJAUFPOS on AKAUFKEY=APAUFKEY
where AKFIR=@FIR and AKKDN=@KDN and AKAEW=901 group by AKBESTDAT,APSAI,AKWAEKZ
union all
select AKBESTDAT,APSAI,sum(APWAE) as APWAE,AKWAEKZ from VJAUFKOPF join VJAUFPOS on AKAUFKEY=APAUFKEY
where AKFIR=@FIR and AKKDN=@KDN and AKAEW=901 group by AKBESTDAT,APSAI,AKWAEKZ
union all
select AKBESTDAT,APSAI,sum(APWAE) as APWAE,AKWAEKZ from HJAUFKOPF join HJAUFPOS on AKAUFKEY=APAUFKEY
where AKFIR=@FIR and AKKDN=@KDN and AKAEW=901 group by AKBESTDAT,APSAI,AKWAEKZ
order by AKBESTDAT desc
"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        DsKundenstamm.Kunden_SOPO.Clear()
        datenadapter.Fill(DsKundenstamm.Kunden_SOPO)
    End Sub

    ''' <summary>The customer's web address as the browser view needs it (with a scheme).</summary>
    Function get_WebLink(ByVal WWW As String) As String
        WWW = If(WWW, "").Trim
        If WWW = "" OrElse WWW.Contains("://") Then Return WWW
        Return "http://" & WWW
    End Function

    ''' <summary>
    ''' The map address for the customer's address: the ini setting KartenURL with {0} for the
    ''' escaped address.
    ''' </summary>
    Function get_KartenLink(ByVal STR As String, ByVal PLZ As String, ByVal ORT As String, ByVal LND As String) As String
        ' Blank parts are dropped before joining. With no street, the result is "PLZ ORT, LND";
        ' with no postcode, the trim removes the leading space before the town.
        Dim Adresse As String = String.Join(", ", {STR, (If(PLZ, "") & " " & If(ORT, "")).Trim, LND}.Where(Function(t) Not String.IsNullOrWhiteSpace(t)))
        ' EscapeDataString turns spaces into %20, so the address can go into the query string in
        ' place of {0}.
        Return String.Format(ini_Text("KartenURL", "https://www.google.com/maps/search/?api=1&query={0}"), Uri.EscapeDataString(Adresse))
    End Function

    ''' <summary>The customer's page in the B2B shop: the ini setting B2BURL with {0} for the customer number.</summary>
    Function get_B2BLink(ByVal KDN As Integer) As String
        ' The ini value, or the default, must contain {0}, which receives the customer number as
        ' decimal text.
        Return String.Format(ini_Text("B2BURL", "http://127.0.0.1/B2B/?KDN={0}"), KDN)
    End Function

End Class
End Namespace
