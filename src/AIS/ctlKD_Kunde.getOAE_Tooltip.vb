Imports System.Data.SqlClient
Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds an HTML tooltip of grouped LJAUFKOPF/LJAUFPOS rows for customer KDN, leaving out
    ''' positions whose APPGR is at or above _PGR_Werbung, and returns it with Menge and Wert
    ''' totals.
    ''' </summary>
    Public Function getKDW_Tooltip(ByVal KDN As Integer, ByVal Monat As Integer, ByVal Titel As String, ByVal Zusatzbedingung As String) As String
        ' The left join keeps positions without an Artikel row, and isnull(ARMAR,AKPBR) then falls
        ' back to AKPBR for the Marke column. AKBST is AKKDAUFNR when AKAISBST is 0, else a padded
        ' pair: AKAISUSR 7 and AKAISBST 1234 give '  7- 1234', since str right-justifies in widths
        ' 3 and 5. The group by repeats these expressions because the aliases cannot be used
        ' there. Zusatzbedingung is spliced in verbatim after the fixed where clause, so it has to
        ' be empty or begin with a connective such as "and".
        sqlcmd.CommandText = "select APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,AKPBR) as ARMAR,AKAUF," _
            & "case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end as AKBST," _
            & "APKDWDATV, sum(APMNG) as APMNG,sum(APEUR) as APEUR,sum(APWAE) as APWAE,AKWAEKZ from LJAUFKOPF join LJAUFPOS on AKAUFKEY=APAUFKEY " _
            & "left join Artikel on ARARTKEY=APARTKEY where AKKDN=@KDN and APPGR<@PGR_WERBUNG " _
            & Zusatzbedingung & IIf(Monat = 0, "", "and month(APKDWDATV)=@MONAT ") _
            & "group by APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,AKPBR),AKAUF," _
            & "case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end,APKDWDATV,AKWAEKZ " _
            & "order by APKDWDATV,ARMAR,AKBESTDAT "
        ' Parameters are cleared because sqlcmd is reused by every tooltip builder; @MONAT is
        ' bound even when Monat is 0 and the month filter is absent.
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        sqlcmd.Parameters.Add(New SqlParameter("@MONAT", SqlDbType.Int)).Value = Monat
        sqlcmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        ' Nine header columns; each data row and the Total row with its colspan 6 must match this
        ' count.
        ToolTipText = "<b>" & Titel & "</b><table border='0'>" _
            & "<tr><td><b>" & Spracheinstellungen.sprache("Weg") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Sai") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("KDW ab") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Marke") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Auftrag") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Bestellung") & " &nbsp;</b></td>" _
            & "<td><b>" & Spracheinstellungen.sprache("bestellt") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right'><b>" & Spracheinstellungen.sprache("Menge") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right'><b>" & Spracheinstellungen.sprache("Wert") & "</b></td></tr>"
        Try
            reader = sqlcmd.ExecuteReader()
            Summe_MNG = 0
            ' Both sums are reset before the loop; assigning Nothing gives Summe_WRT its type's
            ' default value.
            Summe_WRT = Nothing
            Do While reader.Read()
                Dim AKBESTDAT As DateTime = Dbget("AKBESTDAT")
                Dim APKDWDATV As DateTime = Dbget("APKDWDATV")
                ' Weg and Marke cells are looked up through getDIC in dicAEW and dicMAR; dates use
                ' dd.MM.yy, so only two year digits appear.
                ToolTipText += "<tr><td>" + getDIC(dicAEW, Dbget("AKAEW"), False) + " &nbsp;</td>" _
                    + "<td>" + Dbget("APSAI").ToString + " &nbsp;</td>" _
                    + "<td>" + APKDWDATV.ToString("dd.MM.yy") + " &nbsp;</td>" _
                    + "<td>" + getDIC(dicMAR, Dbget("ARMAR"), False) + " &nbsp;</td>" _
                    + "<td>" + Dbget("AKAUF").ToString + "</td>" _
                    + "<td>" + Dbget("AKBST").ToString + "</td>" _
                    + "<td>" + AKBESTDAT.ToString("dd.MM.yy") + "</td>" _
                    + "<td style='text-align:right'>" + Dbget("APMNG", "#,###,##0 St.").ToString + " &nbsp;</td>"
                ' The shown value and the accumulated sum take the same column, APWAE with
                ' showCurrency set and APEUR otherwise, keeping the Total consistent with the
                ' rows.
                If AnwendungsSettings().showCurrency Then
                    ToolTipText = ToolTipText & "<td style='text-align:right'>" & Dbget("APWAE", "##,###,##0 " & _WAE).ToString() & "</td></tr>"
                Else
                    ToolTipText = ToolTipText & "<td style='text-align:right'>" & Dbget("APEUR", "##,###,##0 " & _WAE).ToString() & "</td></tr>"
                End If
                Summe_MNG += Dbget("APMNG")
                If AnwendungsSettings().showCurrency Then
                    Summe_WRT += Dbget("APWAE")
                Else
                    Summe_WRT += Dbget("APEUR")
                End If
            Loop
            reader.Close()

        Catch excpt As Exception
            ' Errors are shown in a message box and the reader closed; the Total row is still
            ' appended from rows summed before the failure.
            MsgBox(excpt.Message)
            reader.Close()
        End Try
        ToolTipText = ToolTipText & "<tr><td colspan='9'><hr></td></tr>"
        ' The Total label plus colspan 6 covers seven columns, so the two sums land under Menge
        ' and Wert.
        ToolTipText = ToolTipText _
            & "<tr><td><b>Total</b></td><td colspan='6'>&nbsp;</td>" _
            & "<td style='text-align:right;'>&nbsp; <b>" & Summe_MNG.ToString("##,###,##0 St.") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right;'><b>" & Summe_WRT.ToString("##,###,##0 " & _WAE) & "</b></td></tr>"

        Return ToolTipText
    End Function

    ''' <summary>
    ''' Same layout idea as getGUT_Tooltip but for RKRCHART=10 rows from LJRECHKOPF only, without
    ''' the VJ tables, and with product groups at or above _PGR_Werbung left out.
    ''' </summary>
    Public Function getLIF_Tooltip(ByVal KDN As Integer, ByVal Monat As Integer, ByVal Titel As String, ByVal Zusatzbedingung As String) As String
        ' A condition naming AKAEW is discarded, since no AK table is joined here; any other
        ' Zusatzbedingung is appended after the fixed where clause.
        If (Zusatzbedingung.Contains("AKAEW")) Then Zusatzbedingung = ""
        ' Artikel is always left joined here, so ARMAR falls back to RKPBR when no article
        ' matches; rows are grouped per RPAUF and sorted by invoice date, Marke and RKRCH.
        sqlcmd.CommandText = "select RPSAI,RKRCHDAT,isnull(ARMAR,RKPBR) as ARMAR,RKRCH,RPAUF," _
            & "RKVALDAT,sum(RPMNG) as RPMNG,sum(RPEUR) as RPEUR,sum(RPWAE) as RPWAE,RKWAEKZ from LJRECHKOPF " _
            & "join LJRECHPOS on RKRCHKEY=RPRCHKEY left join Artikel on ARARTKEY=RPARTKEY " _
            & "where RKKDN=@KDN and RKRCHART=10 and RPPGR<@PGR_WERBUNG " _
            & Zusatzbedingung & IIf(Monat = 0, "", "and month(RKRCHDAT)=@MONAT ") _
            & "group by RPSAI,RKRCHDAT,isnull(ARMAR,RKPBR),RKRCH,RPAUF,RKVALDAT,RKWAEKZ " _
            & "order by RKRCHDAT,ARMAR,RKRCH "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        sqlcmd.Parameters.Add(New SqlParameter("@MONAT", SqlDbType.Int)).Value = Monat
        sqlcmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        ToolTipText = "<b>" & Titel & "</b><table border='0'>" _
            & "<tr><td><b>" & Spracheinstellungen.sprache("Sai") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Lieferung") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Marke") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Rechnung") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Auftrag") & " &nbsp;</b></td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Valuta") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right'><b>" & Spracheinstellungen.sprache("Menge") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right'><b>" & Spracheinstellungen.sprache("Wert") & "</b></td></tr>"
        Try
            reader = sqlcmd.ExecuteReader()
            Summe_MNG = 0
            Summe_WRT = Nothing

            Do While reader.Read()
                Dim RKRCHDAT As DateTime = Dbget("RKRCHDAT")
                Dim RKVALDAT As DateTime = Dbget("RKVALDAT")
                ToolTipText += "<tr><td>" + Dbget("RPSAI").ToString + " &nbsp;</td>" _
                    + "<td>" + RKRCHDAT.ToString("dd.MM.yy") + " &nbsp;</td>" _
                    + "<td>" + getDIC(dicMAR, Dbget("ARMAR"), False) + " &nbsp;</td>" _
                    + "<td>" + Dbget("RKRCH").ToString + "</td>" _
                    + "<td>" + Dbget("RPAUF").ToString + "</td>" _
                    + "<td>" + RKVALDAT.ToString("dd.MM.yy") + "</td>" _
                    + "<td style='text-align:right'>" + Dbget("RPMNG", "#,###,##0 St.").ToString + " &nbsp;</td>"
                ' The value cell and the sum below take the same column, RPWAE with showCurrency
                ' set and RPEUR otherwise.
                If AnwendungsSettings().showCurrency Then
                    ToolTipText = ToolTipText & "<td style='text-align:right'>" & Dbget("RPWAE", "##,###,##0 " & _WAE).ToString() & "</td></tr>"
                Else
                    ToolTipText = ToolTipText & "<td style='text-align:right'>" & Dbget("RPEUR", "##,###,##0 " & _WAE).ToString() & "</td></tr>"
                End If
                Summe_MNG += Dbget("RPMNG")
                If AnwendungsSettings().showCurrency Then
                    Summe_WRT += Dbget("RPWAE")
                Else
                    Summe_WRT += Dbget("RPEUR")
                End If
            Loop
            reader.Close()
        Catch excpt As Exception
            ' On error the message is shown and the reader closed, and the partial totals are
            ' still appended below.
            MsgBox(excpt.Message)
            reader.Close()
        End Try
        ToolTipText = ToolTipText & "<tr><td colspan='8'><hr></td></tr>"
        ' Eight columns: Total plus colspan 5, then the Menge and Wert sums.
        ToolTipText = ToolTipText _
            & "<tr><td><b>Total</b></td><td colspan='5'>&nbsp;</td>" _
            & "<td style='text-align:right;'>&nbsp; <b>" & Summe_MNG.ToString("##,###,##0 St.") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right;'><b>" & Summe_WRT.ToString("##,###,##0 " & _WAE) & "</b></td></tr>"

        Return ToolTipText
    End Function

    ''' <summary>
    ''' Works like getKDW_Tooltip but counts only the remainder of each position that is not yet
    ''' invoiced, APMNG minus APFAKTMNG.
    ''' </summary>
    Public Function getOAE_Tooltip(ByVal KDN As Integer, ByVal Monat As Integer, ByVal Titel As String, ByVal Zusatzbedingung As String) As String
        ' Positions with no remainder are filtered out before grouping by APMNG-APFAKTMNG>0.
        ' Values are prorated by the open share of each position: APMNG 10, APFAKTMNG 4 and APEUR
        ' 250 give 6 * (250 / 10) = 150, and APWAE is scaled the same way before the group sums.
        sqlcmd.CommandText = "select APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,AKPBR) as ARMAR,AKAUF," _
            & "case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end as AKBST," _
            & "APKDWDATV,AKWAEKZ, sum(APMNG-APFAKTMNG) as APMNG," _
            & "sum((APMNG - APFAKTMNG) * (APEUR /APMNG)) as APEUR," _
            & "sum((APMNG - APFAKTMNG) * (APWAE /APMNG)) as APWAE " _
            & "from LJAUFKOPF join LJAUFPOS on AKAUFKEY=APAUFKEY " _
            & "left join Artikel on ARARTKEY=APARTKEY where AKKDN=@KDN and APMNG-APFAKTMNG>0 and APPGR<@PGR_WERBUNG " _
            & Zusatzbedingung & IIf(Monat = 0, "", "and month(APKDWDATV)=@MONAT ") _
            & "group by APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,AKPBR),AKAUF," _
            & "case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end,APKDWDATV,AKWAEKZ " _
            & "order by APKDWDATV,ARMAR,AKBESTDAT "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        sqlcmd.Parameters.Add(New SqlParameter("@MONAT", SqlDbType.Int)).Value = Monat
        sqlcmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        ToolTipText = "<b>" & Titel & "</b><table border='0'>" _
            & "<tr><td><b>" & Spracheinstellungen.sprache("Weg") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Sai") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("KDW ab") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Marke") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Auftrag") & "</b> &nbsp;</td>" _
            & "<td><b>" & Spracheinstellungen.sprache("Bestellung") & " &nbsp;</b></td>" _
            & "<td><b>" & Spracheinstellungen.sprache("bestellt") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right'><b>" & Spracheinstellungen.sprache("Menge") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right'><b>" & Spracheinstellungen.sprache("Wert") & "</b></td></tr>"
        Try
            reader = sqlcmd.ExecuteReader()
            Summe_MNG = 0
            ' Sums are reset before reading, so an empty result leaves the Total at the reset
            ' values.
            Summe_WRT = Nothing
            Do While reader.Read()
                Dim AKBESTDAT As DateTime = Dbget("AKBESTDAT")
                Dim APKDWDATV As DateTime = Dbget("APKDWDATV")
                ToolTipText += "<tr><td>" + getDIC(dicAEW, Dbget("AKAEW"), False) + " &nbsp;</td>" _
                    + "<td>" + Dbget("APSAI").ToString + " &nbsp;</td>" _
                    + "<td>" + APKDWDATV.ToString("dd.MM.yy") + " &nbsp;</td>" _
                    + "<td>" + getDIC(dicMAR, Dbget("ARMAR"), False) + " &nbsp;</td>" _
                    + "<td>" + Dbget("AKAUF").ToString + "</td>" _
                    + "<td>" + Dbget("AKBST").ToString + "</td>" _
                    + "<td>" + AKBESTDAT.ToString("dd.MM.yy") + "</td>" _
                    + "<td style='text-align:right'>" + Dbget("APMNG", "#,###,##0 St.").ToString + " &nbsp;</td>"
                ' The value column and the sum below follow the same showCurrency choice between
                ' APWAE and APEUR.
                If AnwendungsSettings().showCurrency Then
                    ToolTipText = ToolTipText & "<td style='text-align:right'>" & Dbget("APWAE", "##,###,##0 " & _WAE).ToString() & "</td></tr>"
                Else
                    ToolTipText = ToolTipText & "<td style='text-align:right'>" & Dbget("APEUR", "##,###,##0 " & _WAE).ToString() & "</td></tr>"
                End If
                ' Summe_MNG adds the open quantity, because the APMNG alias here already holds
                ' APMNG-APFAKTMNG.
                Summe_MNG += Dbget("APMNG")
                If AnwendungsSettings().showCurrency Then
                    Summe_WRT += Dbget("APWAE")
                Else
                    Summe_WRT += Dbget("APEUR")
                End If
            Loop
            reader.Close()
        Catch excpt As Exception
            ' Errors are reported and the reader closed; the Total row still follows from the rows
            ' read so far.
            MsgBox(excpt.Message)
            reader.Close()
        End Try
        ToolTipText = ToolTipText & "<tr><td colspan='9'><hr></td></tr>"
        ' Same nine-column Total row as getKDW_Tooltip, with the sums under Menge and Wert.
        ToolTipText = ToolTipText _
            & "<tr><td><b>Total</b></td><td colspan='6'>&nbsp;</td>" _
            & "<td style='text-align:right;'>&nbsp; <b>" & Summe_MNG.ToString("##,###,##0 St.") & "</b> &nbsp;</td>" _
            & "<td style='text-align:right;'><b>" & Summe_WRT.ToString("##,###,##0 " & _WAE) & "</b></td></tr>"

        Return ToolTipText
    End Function

End Class
End Namespace
