' Builds an overview grid with twelve month columns plus a total column, and gives each cell a
' database-backed HTML tooltip. init_Grid sets up the columns, the row styles and dicMonthCol, and
' must run before any data is written to the grid. The radio buttons refill the grid through fill,
' passing the key stored in the grid's Tag. A double-click switches to a detail tab chosen by the
' selected row. On mouse move, the row under the cursor picks one of the get*_Tooltip functions;
' rows 1–6 are mapped to seasons by the position of entries in dicSaisonRow.
Imports System.Data.SqlClient
Imports AIS.AISUtils
Imports C1.Win.C1FlexGrid
Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Clears the grid, then sets up a header row, a label column, 12 month columns and a total
    ''' column in column 13.
    ''' </summary>
    Public Sub init_Grid()
        dgKD_Uebersicht.Clear()
        dgKD_Uebersicht.AllowMerging = AllowMergingEnum.Spill
        dgKD_Uebersicht.Rows(0).AllowMerging = True

        dgKD_Uebersicht.Cols.Count = 14
        dgKD_Uebersicht.Cols(0).Width = 215

        Dim Spaltenbreite = 78
        ' Formatierung is a class field that the month and total columns share. With this pattern,
        ' a value of 0 formats as an empty string, so zero cells look blank.
        Formatierung = "###,###,###"
        ' The euro suffix is added only in value mode (radWRT) when currency display is off;
        ' quantity mode never gets a suffix.
        If radWRT.Checked AndAlso Not AnwendungsSettings.showCurrency Then Formatierung &= " €"

        dicMonthCol.Clear()
        ' Only the month names matter here; the start date just walks through January to December,
        ' so the year has no effect.
        Dim DATVON As Date = "2022-01-01"
        Dim Z As Integer
        ' Werte
        For Z = 1 To 12
            dgKD_Uebersicht.Cols(Z).Width = Spaltenbreite
            dgKD_Uebersicht.Cols(Z).Caption = Sprache(DATVON.ToString("MMMM"))
            dgKD_Uebersicht.Cols(Z).TextAlignFixed = TextAlignEnum.CenterCenter
            dgKD_Uebersicht.Cols(Z).TextAlign = TextAlignEnum.RightCenter
            dgKD_Uebersicht.Cols(Z).Format = Formatierung
            ' Maps month number to grid column, 1→1 up to 12→12. The Clear at the top is needed
            ' because Add throws on a duplicate key when the grid is set up again.
            dicMonthCol.Add(DateAndTime.Month(DATVON), Z)
            DATVON = DATVON.AddMonths(1)
        Next
        dgKD_Uebersicht.Cols(13).Width = Spaltenbreite
        dgKD_Uebersicht.Cols(13).Caption = Sprache("Total")
        dgKD_Uebersicht.Cols(13).TextAlignFixed = TextAlignEnum.CenterCenter
        ' When the loop ends Z is 13, so these two lines format the total column.
        dgKD_Uebersicht.Cols(Z).TextAlign = TextAlignEnum.RightCenter
        dgKD_Uebersicht.Cols(Z).Format = Formatierung

        ' Row layout: 0 is the title, 1–6 alternate styles, 7 and 11 are 3-pixel black separators,
        ' and 8–10 and 12–13 are the detail rows that the tooltip handler expects.
        dgKD_Uebersicht.Rows.Count = 14

        dgKD_Uebersicht.Rows(0).Style = dgKD_Uebersicht.Styles("Titel")
        dgKD_Uebersicht.Rows(1).Style = dgKD_Uebersicht.Styles("Rest")
        dgKD_Uebersicht.Rows(2).Style = dgKD_Uebersicht.Styles("AE")
        dgKD_Uebersicht.Rows(3).Style = dgKD_Uebersicht.Styles("Rest")
        dgKD_Uebersicht.Rows(4).Style = dgKD_Uebersicht.Styles("AE")
        dgKD_Uebersicht.Rows(5).Style = dgKD_Uebersicht.Styles("Rest")
        dgKD_Uebersicht.Rows(6).Style = dgKD_Uebersicht.Styles("AE")
        dgKD_Uebersicht.Rows(7).Style = dgKD_Uebersicht.Styles("Schwarz")
        dgKD_Uebersicht.Rows(7).Height = 3
        dgKD_Uebersicht.Rows(8).Style = dgKD_Uebersicht.Styles("Rest")
        dgKD_Uebersicht.Rows(9).Style = dgKD_Uebersicht.Styles("Rest")
        dgKD_Uebersicht.Rows(10).Style = dgKD_Uebersicht.Styles("AE")
        dgKD_Uebersicht.Rows(11).Style = dgKD_Uebersicht.Styles("Schwarz")
        dgKD_Uebersicht.Rows(11).Height = 3
        dgKD_Uebersicht.Rows(12).Style = dgKD_Uebersicht.Styles("Rest")
        dgKD_Uebersicht.Rows(13).Style = dgKD_Uebersicht.Styles("AE")
    End Sub


    ''' <summary>
    ''' Switching a radio button raises CheckedChanged on both the old and the new button, so only
    ''' the newly checked one triggers a refill.
    ''' </summary>
    Public Sub radioButton_CheckedChanged(sender As RadioButton, e As EventArgs) Handles _
                radWRT.CheckedChanged, radMNG.CheckedChanged,
                radART_Alle.CheckedChanged, radART_B2B.CheckedChanged,
                radART_SOPO.CheckedChanged,
                radART_NOS.CheckedChanged,
                radART_MuM.CheckedChanged,
                radART_Flyer.CheckedChanged,
                radART_Strand.CheckedChanged,
                radART_Bikini.CheckedChanged,
                radART_Badeanzug.CheckedChanged,
                radART_Tankini.CheckedChanged,
                radART_Herren.CheckedChanged,
                radART_EDI.CheckedChanged,
                radART_AIS.CheckedChanged,
                radART_CUYL.CheckedChanged,
                radART_WEI.CheckedChanged

        If sender.Checked Then
            fill(dgKD_Uebersicht.Tag)
        End If
    End Sub


    Public Sub dgKD_Uebersicht_DoubleClick(sender As Object, e As System.EventArgs) Handles dgKD_Uebersicht.DoubleClick
        ' xCol holds the selected row and xRow the selected column; the tab is chosen by row.
        Dim xCol = dgKD_Uebersicht.RowSel
        Dim xRow = dgKD_Uebersicht.ColSel
        ' Row 0 is the header and opens no tab.
        If xCol = 0 Then Exit Sub

        ' Rows 1 to 8 open the order tab. Rows 9, 10, 12 and 13 have their own tabs; row 11
        ' changes nothing.
        If xCol <= 8 AndAlso xCol >= 1 Then
            tabKD.SelectedTab = tabAuftrag
        ElseIf xCol = 9 Then
            tabKD.SelectedTab = tabRechnung
        ElseIf xCol = 10 Then
            tabKD.SelectedTab = tabOffeneAufPos
        ElseIf xCol = 12 Then
            tabKD.SelectedTab = tabRetouren
        ElseIf xCol = 13 Then
            tabKD.SelectedTab = tabFibu
        End If


    End Sub

    Public Sub dgKD_Uebersicht_MouseMove(sender As C1.Win.C1FlexGrid.C1FlexGrid, e As System.Windows.Forms.MouseEventArgs) Handles dgKD_Uebersicht.MouseMove
        Dim ttText As String = ""
        Dim ttTitel = ""
        Dim xr = sender.MouseRow
        Dim xc = sender.MouseCol

        ' The tooltip is cleared when the grid is empty, when the mouse is over the header row or
        ' label column, or when it is outside the cells (MouseRow/MouseCol below 0).
        If sender.Rows.Count = 0 Then
            C1SuperTooltip2.SetToolTip(sender, Nothing)
        ElseIf xr <= 0 Or xr >= sender.Rows.Count Or xc <= 0 Or xc >= sender.Cols.Count Then
            C1SuperTooltip2.SetToolTip(sender, Nothing)
        Else
            If dgKD_Uebersicht(xr, xc) Is Nothing Then
                C1SuperTooltip2.SetToolTip(sender, Nothing)
            Else
                ' The grid's Tag holds the key that is passed to every tooltip query as KDN.
                Dim SAI_ As Integer = sender.Tag
                ' Spalte 0 stands for the total column and tells the queries not to filter by
                ' month.
                Dim Spalte = If(xc >= 1 AndAlso xc <= 12, xc, 0)
                ' For example, row label "R" in a month column with caption "C" gives the title "R
                ' - C"; in the total column the title is just "R".
                ttTitel = dgKD_Uebersicht(xr, 0) + IIf(Spalte = 0, "", " - " + dgKD_Uebersicht(0, xc))

                If xr = 1 Then
                    Dim Saison As Integer
                    ' The season comes from the position of the entry in dicSaisonRow, so row n
                    ' needs at least n entries, or ElementAt throws.
                    Saison = dicSaisonRow.ElementAt(0).Key
                    ttText = getAE_Tooltip(SAI_, Saison, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 2 Then
                    Dim Saison As Integer
                    Saison = dicSaisonRow.ElementAt(1).Key
                    ttText = getAE_Tooltip(SAI_, Saison, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 3 Then
                    Dim Saison As Integer
                    Saison = dicSaisonRow.ElementAt(2).Key
                    ttText = getAE_Tooltip(SAI_, Saison, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 4 Then
                    Dim Saison As Integer
                    Saison = dicSaisonRow.ElementAt(3).Key
                    ttText = getAE_Tooltip(SAI_, Saison, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 5 Then
                    Dim Saison As Integer
                    Saison = dicSaisonRow.ElementAt(4).Key
                    ttText = getAE_Tooltip(SAI_, Saison, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 6 Then
                    Dim Saison As Integer
                    Saison = dicSaisonRow.ElementAt(5).Key
                    ttText = getAE_Tooltip(SAI_, Saison, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 8 Then
                    ' Rows 8 to 13 call the other tooltip builders, which all take the same column
                    ' and title arguments.
                    ttText = getKDW_Tooltip(SAI_, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 9 Then
                    ' Replacing "and AP" with "and RP" points the shared extra condition at the
                    ' RP-prefixed columns this query uses.
                    ttText = getLIF_Tooltip(SAI_, Spalte, ttTitel, Zusatzbedingung.Replace("and AP", "and RP"))
                ElseIf xr = 10 Then
                    ttText = getOAE_Tooltip(SAI_, Spalte, ttTitel, Zusatzbedingung)
                ElseIf xr = 12 Then
                    ttText = getGUT_Tooltip(SAI_, Spalte, ttTitel, Zusatzbedingung.Replace("and AP", "and RP"))
                ElseIf xr = 13 Then
                    ' This query gets no extra condition.
                    ttText = getFIB_Tooltip(SAI_, Spalte, ttTitel)
                Else
                    ' Separator rows 7 and 11 produce Nothing, which clears the tooltip.
                    ttText = Nothing
                End If

                C1SuperTooltip2.SetToolTip(sender, ttText)
            End If
        End If


    End Sub
    ''' <summary>
    ''' Lists grouped order lines for one key and season, optionally limited to one order month, as
    ''' an HTML table. It also leaves the running totals in Summe_MNG and Summe_WRT.
    ''' </summary>
    Public Function getAE_Tooltip(KDN As Integer, SAI As Integer, Monat As Integer, Titel As String, Zusatzbedingung As String) As String
        ' {0} and {1} take the table prefix from getSaiKZ(SAI). {2} is inserted as raw SQL text.
        ' {3} adds the month filter only when Monat is not 0.
        Dim SQL = String.Format(
        vbCrLf + "select APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,AKPBR) as ARMAR,AKAUF,case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end as AKBST,APKDWDATV, sum(APMNG) as APMNG,sum(APEUR) as APEUR,sum(APWAE) as APWAE,AKWAEKZ " +
        vbCrLf + "from {0}AUFKOPF " +
        vbCrLf + "join {1}AUFPOS on AKAUFKEY=APAUFKEY " +
        vbCrLf + "left join Artikel on ARARTKEY=APARTKEY " +
        vbCrLf + "where AKKDN=@KDN and APSAI=@SAI and APPGR<@PGR_WERBUNG {2} {3}  " +
        vbCrLf + "group by APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,AKPBR),AKAUF,case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end,APKDWDATV,AKWAEKZ " +
                vbCrLf + "order by AKBESTDAT,isnull(ARMAR,AKPBR),APKDWDATV" + vbCrLf, getSaiKZ(SAI), getSaiKZ(SAI), Zusatzbedingung, IIf(Monat = 0, "", "and month(AKBESTDAT)=@MONAT "))
        Dim cmd As SqlCommand
        cmd = New SqlCommand(SQL, _sqlcon)
        cmd.Parameters.Clear()
        cmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        cmd.Parameters.Add(New SqlParameter("@SAI", SqlDbType.Int)).Value = SAI
        ' @MONAT is always added, even when Monat is 0 and the SQL text does not use it.
        cmd.Parameters.Add(New SqlParameter("@MONAT", SqlDbType.Int)).Value = Monat
        ' Only product groups below _PGR_Werbung are counted.
        cmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        Dim reader As SqlDataReader = cmd.ExecuteReader()
        ' ToolTipText is a class field that is overwritten on each call; the header row has the
        ' nine columns that the data and total rows must match.
        ToolTipText = "<b>" + Titel + "</b>" & _
                "<table border='0'>" & _
                "<tr>" &
                    "<td>" & "<b>" & Sprache("Weg") & "</b>" & " &nbsp;" + "</td>" + "<td>" & "<b>" & Sprache("Sai") & "</b>" & " &nbsp;" + "</td>" +
                    "<td>" & "<b>" & Sprache("bestellt") & "</b>" & " &nbsp;" + "</td>" +
                    "<td>" & "<b>" & Sprache("Marke") & "</b>" & " &nbsp;" + "</td>" +
                    "<td>" & "<b>" & Sprache("Auftrag") & "</b>" & " &nbsp;" + "</td>" +
                    "<td>" & "<b>" & Sprache("Bestellung") & " &nbsp;" & "</b>" + "</td>" +
                    "<td>" & "<b>" & Sprache("KDW ab") & "</b>" & " &nbsp;" + "</td>" +
                    "<td style='text-align:right'>" & "<b>" & Sprache("Menge") & "</b>" & " &nbsp;" + "</td>" +
                    "<td style='text-align:right'>" & "<b>" & Sprache("Wert") & "</b>" + "</td>" +
                "</tr>"

        Try
            ' The totals are class fields and are reset on every call.
            Summe_MNG = 0
            Summe_WRT = 0
            While reader.Read

                ' A null date in these columns makes the conversion throw. The Catch then shows
                ' the message, and the tooltip keeps the rows read so far.
                Dim BESTDAT As Date = reader.GetValue(reader.GetOrdinal("AKBESTDAT"))
                Dim KDWAB As Date = reader.GetValue(reader.GetOrdinal("APKDWDATV"))
                Dim MNG As Integer = reader.GetValue(reader.GetOrdinal("APMNG"))
                Dim WRT As Decimal

                ' The amount comes from the document-currency column when currency display is on,
                ' otherwise from the euro column; _WAE supplies the unit text in both cases.
                If AnwendungsSettings.showCurrency Then
                    WRT = reader.GetValue(reader.GetOrdinal("APWAE"))
                Else
                    WRT = reader.GetValue(reader.GetOrdinal("APEUR"))
                End If

                ToolTipText += "<tr>" &
                    "<td>" + getDIC(dicAEW, reader.GetValue(reader.GetOrdinal("AKAEW")), False) +
                    " &nbsp;" + "</td>" +
                    "<td>" + reader.GetValue(reader.GetOrdinal("APSAI")).ToString + " &nbsp;" + "</td>" +
                    "<td>" + BESTDAT.ToString("dd.MM.yy") + " &nbsp;" + "</td>" +
                    "<td>" + getDIC(dicMAR, reader.GetValue(reader.GetOrdinal("ARMAR")), False) + " &nbsp;" + "</td>" +
                    "<td>" + reader.GetValue(reader.GetOrdinal("AKAUF")).ToString + "</td>" +
                    "<td>" + reader.GetValue(reader.GetOrdinal("AKBST")).ToString + "</td>" +
                    "<td>" + KDWAB.ToString("dd.MM.yy") + "</td>" +
                    "<td style='text-align:right'>" + MNG.ToString("#,###,##0") + " St." + " &nbsp;" + "</td>" +
                    "<td style='text-align:right'>" + WRT.ToString("#,###,##0 ") + _WAE + "</td>" +
                "</tr>"

                ' Adds up quantity and value across all rows for the total line.
                Summe_MNG += MNG
                Summe_WRT += WRT
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The reader and command are released even after an error; _sqlcon itself is not
            ' closed here.
            reader.Close()
            reader.Dispose()
            cmd.Dispose()

        End Try
        ' colspan 9 makes the rule span the full table.
        ToolTipText += "<tr>" + "<td colspan='9'><hr></td></tr>"
        ' One label cell plus a six-column spacer plus the two amount cells fill the nine columns.
        ToolTipText += "<tr>" +
            "<td>" + "<b>" + "Total" + "</b></td>" +
            "<td colspan='6'>" & "&nbsp;" & "</td>" +
            "<td style='text-align:right;'>" + "&nbsp; " + "<b>" + Summe_MNG.ToString("##,###,##0 St.") + "</b>" + " &nbsp;" + "</td>" +
            "<td style='text-align:right;'>" + "<b>" + Summe_WRT.ToString("##,###,##0 " + _WAE) + "</b>" + "</td>" +
        "</tr>"

        ' The same text is also left in the ToolTipText field.
        Return ToolTipText
    End Function

End Class
End Namespace
