' Fills the customer overview grid with monthly totals for one customer number, using one row per
' figure and one column per calendar month. The radio buttons build a single filter fragment that
' is added to almost every query. One shared command and reader run seven queries in a fixed
' order. Each result row is added into the cell picked by its row index and its booking month, and
' the row totals are filled in last. The season-to-row map is loaded only on the first call and
' reused afterwards.
Imports System.Data.SqlClient
Imports AIS.AISUtils
Imports C1.Win.C1FlexGrid

Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits UserControl

    Sub fill_KD_Uebersicht(ByVal KDN_parm As Integer, Optional ByVal MAR As Integer = 0)

        ' Grid redraw stays suspended until EndUpdate runs, so any early exit must also call
        ' EndUpdate, as the season-load failure path does.
        dgKD_Uebersicht.BeginUpdate()
        init_Grid()
        ' The filter is reset on every call. Each fragment starts with "and " and ends with a
        ' space, so it can be pasted straight after the fixed where conditions of each query.
        Zusatzbedingung = ""

        If MAR > 0 Then
            ' An ARMAR condition belongs to the Artikel table, and its " AR"/"and AR" prefix is
            ' what later makes the queries add the Artikel join.
            Zusatzbedingung += "and ARMAR=" + MAR.ToString() + " "
        End If

        ' Only the checked radio button adds its fragment. APPGR and AKAEW conditions use
        ' order-position or header columns and need no extra join; ARWEI, ARNOS and ARCUL need
        ' Artikel.
        If radART_Bikini.Checked Then Zusatzbedingung += "and APPGR between 100 and 199 "
        If radART_Badeanzug.Checked Then Zusatzbedingung += "and APPGR between 200 and 299 "
        If radART_Tankini.Checked Then Zusatzbedingung += "and APPGR between 600 and 699 "
        If radART_Strand.Checked Then Zusatzbedingung += "and APPGR between 300 and 399 "
        If radART_Herren.Checked Then Zusatzbedingung += "and APPGR between 500 and 599 "
        If radART_WEI.Checked Then Zusatzbedingung += "and ARWEI=1 "
        If radART_NOS.Checked Then Zusatzbedingung += "and ARNOS=1 "
        If radART_CUYL.Checked Then Zusatzbedingung += "and ARCUL=1 "
        If radART_MuM.Checked Then Zusatzbedingung += "and APPGR in (130,710,720,730) "
        If radART_AIS.Checked Then Zusatzbedingung += "and AKAEW=1 "
        If radART_Flyer.Checked Then Zusatzbedingung += "and AKAEW=10 "
        If radART_B2B.Checked Then Zusatzbedingung += "and AKAEW=25 "
        If radART_EDI.Checked Then Zusatzbedingung += "and AKAEW=26 "
        If radART_SOPO.Checked Then Zusatzbedingung += "and AKAEW=901 "

        If MAR = 0 Then
            ' The top-left cell shows the uppercase dicPBR entry for the MAR filter, or stays
            ' empty when none is given.
            dgKD_Uebersicht(0, 0) = ""
        Else
            dgKD_Uebersicht(0, 0) = AISUtils.dicPBR(MAR).ToUpper
        End If



        dgKD_Uebersicht.Tag = KDN_parm

        ' Seasons are numbered from newest to oldest, starting at row 1, because of the descending
        ' sort. The map is cached across calls. A failed load clears it, so the next call tries
        ' again, and also ends this fill early.
        If dicSaisonRow.Count = 0 Then
            Dim i As Integer
            sqlcmd.CommandText = "select SASAI from SAISON2 where SASAI >= (select min(SASAIVV) from Saison) order by SASAI desc"
            Try
                i = 0
                reader = sqlcmd.ExecuteReader
                While reader.Read
                    i += 1
                    dicSaisonRow.Add(Dbget("SASAI"), i)
                End While
            Catch
                dicSaisonRow.Clear()
                dgKD_Uebersicht.EndUpdate()
                Exit Sub
            Finally
                reader.Close()
            End Try
        End If

        ' SJ_ausgewiesen lists every LJ season key joined by "/", for example "S24/S25". S_von
        ' spans the lowest to highest key tagged VJ or LJ: keys 23 (VJ) and 24 (LJ) give
        ' "S23-S24".
        Dim SJ_ausgewiesen As String = ""
        Dim S_von As String = ""
        Dim gut_FJahr_von As Integer = 0
        Dim gut_FJahr_bis As Integer = 0

        For SaiKz_ = 0 To AISUtils.dicSAIKZ.Count - 1
            If AISUtils.dicSAIKZ.ElementAt(SaiKz_).Value = "VJ" OrElse AISUtils.dicSAIKZ.ElementAt(SaiKz_).Value = "LJ" Then
                If gut_FJahr_bis = 0 OrElse gut_FJahr_bis > AISUtils.dicSAIKZ.ElementAt(SaiKz_).Key Then
                    gut_FJahr_bis = AISUtils.dicSAIKZ.ElementAt(SaiKz_).Key
                End If
                If gut_FJahr_von = 0 OrElse gut_FJahr_von < AISUtils.dicSAIKZ.ElementAt(SaiKz_).Key Then
                    gut_FJahr_von = AISUtils.dicSAIKZ.ElementAt(SaiKz_).Key
                End If
            End If
            If AISUtils.dicSAIKZ.ElementAt(SaiKz_).Value = "LJ" Then
                If SJ_ausgewiesen <> "" Then
                    SJ_ausgewiesen += "/"
                End If
                SJ_ausgewiesen += "S" + AISUtils.dicSAIKZ.ElementAt(SaiKz_).Key.ToString
            End If
        Next

        S_von += "S" + gut_FJahr_bis.ToString() + "-" + "S" + gut_FJahr_von.ToString

        Dim SaiRow_aktu As Integer
        SaiRow_aktu = 0

        ' Labels rows 1 to 6 with the first six cached seasons, which match the row numbers stored
        ' in the map. The loop needs at least six entries in dicSaisonRow, because ElementAt fails
        ' past the end.
        For Saisaktu As Integer = 0 To 5
            SaiRow_aktu = dicSaisonRow.ElementAt(Saisaktu).Key
            dgKD_Uebersicht(Saisaktu + 1, 0) = Spracheinstellungen.sprache("Auftragseingang") + " S" + SaiRow_aktu.ToString + " " + AISUtils.getDIC(dicSAI, SaiRow_aktu, False).TrimEnd.Replace("Frühjahr/Sommer", "F/S").Replace("Preview / Main", "Prv/Main")
        Next

        ' Rows 8, 9, 10, 12 and 13 match the aktRow steps taken by the later queries. Rows 7 and
        ' 11 get no label and no data.
        dgKD_Uebersicht(8, 0) = Spracheinstellungen.sprache("Kundenwunschtermin") + " " + SJ_ausgewiesen
        dgKD_Uebersicht(9, 0) = Spracheinstellungen.sprache("Lieferung") + " " + SJ_ausgewiesen
        dgKD_Uebersicht(10, 0) = Spracheinstellungen.sprache("Offene Aufträge") + " " + SJ_ausgewiesen
        dgKD_Uebersicht(12, 0) = Spracheinstellungen.sprache("Gutschrift") + " " + S_von
        dgKD_Uebersicht(13, 0) = Spracheinstellungen.sprache("Offene Posten")

        Dim kDatColumn As Integer
        Dim kSaiRow As Integer
        Dim aktRow As Integer

        ' Order intake is grouped by order date and season across the LJ, VJ and HJ order tables,
        ' with the same filter in each branch. Every branch is built with the same column order so
        ' the union all lines up.
        sqlcmd.CommandText =
              "select AKBESTDAT,APSAI,sum(APEUR) as APEUR,sum(APMNG) as APMNG,sum(APWAE) as APWAE from LJAufkopf join LJAufpos on AKAUFKEY=APAUFKEY " +
              IIf(Zusatzbedingung.Contains(" AR"), "join Artikel on APARTKEY=ARARTKEY ", "") +
              "where AKKDN=" + KDN_parm.ToString() + " and APPGR<950 " + Zusatzbedingung +
              "group by AKBESTDAT,APSAI " +
              "union all " +
              "select AKBESTDAT,APSAI,sum(APEUR),sum(APMNG),sum(APWAE) " +
              "from VJAufkopf " +
              "join VJAufpos on AKAUFKEY=APAUFKEY " +
              IIf(Zusatzbedingung.Contains(" AR"), "join Artikel on APARTKEY=ARARTKEY ", "") +
              "where AKKDN=" + KDN_parm.ToString() + " and APPGR<950 " + Zusatzbedingung +
              "group by AKBESTDAT,APSAI " +
              "union all " +
              "select AKBESTDAT,APSAI,sum(APEUR),sum(APMNG),sum(APWAE) " +
              "from HJAufkopf " +
              "join HJAufpos on AKAUFKEY=APAUFKEY " +
              IIf(Zusatzbedingung.Contains(" AR"), "join Artikel on APARTKEY=ARARTKEY ", "") +
              "where AKKDN=" + KDN_parm.ToString() + " and APPGR<950 " + Zusatzbedingung +
              "group by AKBESTDAT,APSAI " +
              "order by AKBESTDAT "
        Try
            reader = sqlcmd.ExecuteReader
            While reader.Read
                ' Only the month is used, so orders from different years in the same month are
                ' added into one column.
                kDatColumn = getDIC(dicMonthCol, Month(Dbget("AKBESTDAT")), False)
                kSaiRow = getDIC(dicSaisonRow, Dbget("APSAI"), False)
                ' Seasons ranked below row 6 have no grid row and are skipped.
                If kSaiRow > 6 Then
                    Continue While
                End If                      'Saisonnutzung an max. entsprechende Anzahl Saisons anpassen
                ' radWRT picks values over quantities, and showCurrency picks the APWAE sum over
                ' the APEUR sum. The same choice repeats in every query below.
                If radWRT.Checked Then
                    If AnwendungsSettings.showCurrency Then
                        dgKD_Uebersicht(kSaiRow, kDatColumn) += Dbget("APWAE")
                    Else
                        dgKD_Uebersicht(kSaiRow, kDatColumn) += Dbget("APEUR")
                    End If
                Else : dgKD_Uebersicht(kSaiRow, kDatColumn) += Dbget("APMNG")
                End If
            End While
        Catch
        Finally
            reader.Close()
        End Try

        ' LJ order positions are summed by requested delivery date into row 8, which is 6 plus 2.
        sqlcmd.CommandText =
             "select APKDWDATV,APSAIKZ,sum(APEUR) as APEUR,sum(APMNG) as APMNG,sum(APWAE) as APWAE from LJAufkopf join LJAufpos on AKAUFKEY=APAUFKEY " +
              IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on APARTKEY=ARARTKEY ", "") +
              "where AKKDN=@KDN and APPGR<@PGR_WERBUNG " + Zusatzbedingung +
              "group by APKDWDATV,APSAIKZ " +
              "order by APKDWDATV "
        ' The command object is shared, so parameters from the previous query must be cleared
        ' before the same names are added again.
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN_parm
        sqlcmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung
        aktRow = 6
        Try
            aktRow += 2
            reader = sqlcmd.ExecuteReader
            While reader.Read
                kDatColumn = dicMonthCol(Month(Dbget("APKDWDATV")))
                If radWRT.Checked Then
                    If AnwendungsSettings.showCurrency Then
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("APWAE")
                    Else
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("APEUR")
                    End If
                Else : dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("APMNG")
                End If
            End While
        Catch
        Finally
            reader.Close()
        End Try

        ' RKRCHART 10 selects invoices. The Replace moves APPGR filters onto the invoice position
        ' column RPPGR. An order-channel filter (AKAEW) leaves the invoice rows unfiltered, as in
        ' their tooltips.
        sqlcmd.CommandText =
            "select RKRCHDAT,RPSAIKZ,sum(RPEUR) as RPEUR,sum(RPMNG) as RPMNG,sum(RPWAE) as RPWAE from LJRECHKOPF join LJRECHPOS on RKRCHKEY=RPRCHKEY " +
              IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on RPARTKEY=ARARTKEY ", "") +
              "where RKKDN=@KDN and RKRCHART=10 and RPPGR<@PGR_WERBUNG " + IIf(Zusatzbedingung.Contains("AKAEW"), "", Zusatzbedingung.Replace("and AP", "and RP")) +
              "group by RKRCHDAT,RPSAIKZ " +
              "order by RKRCHDAT "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN_parm
        sqlcmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        Try
            ' Invoice rows go to row 9. The same aktRow counter carries over from the previous
            ' block, so the order of these blocks fixes the row layout.
            aktRow += 1
            reader = sqlcmd.ExecuteReader
            While reader.Read
                kDatColumn = dicMonthCol(Month(Dbget("RKRCHDAT")))
                If radWRT.Checked Then
                    If AnwendungsSettings.showCurrency Then
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("RPWAE")
                    Else
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("RPEUR")
                    End If
                Else : dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("RPMNG")
                End If
            End While
        Catch
        Finally
            reader.Close()
        End Try

        ' Computes what is still open per position: the remaining quantity APMNG minus APFAKTMNG,
        ' valued at the position's unit price. For example, 10 ordered, 4 invoiced and 200 total
        ' give 6 × 20 = 120. Positions with nothing remaining are excluded by the where clause.
        sqlcmd.CommandText =
             "select APKDWDATV,APSAIKZ,sum((APMNG - APFAKTMNG) * (APEUR /APMNG)) as APEUR,sum(APMNG-APFAKTMNG) as APMNG,sum((APMNG - APFAKTMNG) * (APWAE /APMNG)) as APWAE from LJAUFKOPF join LJAUFPOS on APAUFKEY=AKAUFKEY " +
              IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on APARTKEY=ARARTKEY ", "") +
              "where AKKDN=@KDN and APPGR<@PGR_WERBUNG and APMNG-APFAKTMNG>0 " + Zusatzbedingung +
              "group by APKDWDATV,APSAIKZ " +
              "order by APKDWDATV "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN_parm
        sqlcmd.Parameters.Add(New SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung
        Try
            ' Open orders land in row 10.
            aktRow += 1

            reader = sqlcmd.ExecuteReader
            While reader.Read
                kDatColumn = dicMonthCol(Month(Dbget("APKDWDATV")))
                If radWRT.Checked Then
                    If AnwendungsSettings.showCurrency Then
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("APWAE")
                    Else
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("APEUR")
                    End If
                Else : dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("APMNG")
                End If
            End While
        Catch
        Finally
            reader.Close()
        End Try

        ' RKRCHART 20 documents from both the VJ and LJ invoice tables are summed into row 12,
        ' after aktRow skips row 11. This query has no @PGR_WERBUNG condition, which is why only
        ' @KDN is added below.
        sqlcmd.CommandText =
              "select RKRCHDAT,RPSAIKZ,sum(RPEUR) as RPEUR,sum(RPMNG) as RPMNG,sum(RPWAE) as RPWAE from VJRECHKOPF join VJRECHPOS on RKRCHKEY=RPRCHKEY " +
              IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on RPARTKEY=ARARTKEY ", "") +
              "where RKKDN=@KDN and RKRCHART=20 " + IIf(Zusatzbedingung.Contains("AKAEW"), "", Zusatzbedingung.Replace("and AP", "and RP")) +
              "group by RKRCHDAT,RPSAIKZ " +
              "union all " +
              "select RKRCHDAT,RPSAIKZ,sum(RPEUR),sum(RPMNG),sum(RPWAE) " +
              "from LJRECHKOPF " +
              "join LJRECHPOS on RKRCHKEY=RPRCHKEY " +
              IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on RPARTKEY=ARARTKEY ", "") +
              "where RKKDN=@KDN and RKRCHART=20 " + IIf(Zusatzbedingung.Contains("AKAEW"), "", Zusatzbedingung.Replace("and AP", "and RP")) +
              "group by RKRCHDAT,RPSAIKZ " +
             "order by RKRCHDAT "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN_parm
        Try
            aktRow += 2
            reader = sqlcmd.ExecuteReader
            While reader.Read
                kDatColumn = dicMonthCol(Month(Dbget("RKRCHDAT")))
                If radWRT.Checked Then
                    If AnwendungsSettings.showCurrency Then
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("RPWAE")
                    Else
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("RPEUR")
                    End If
                Else : dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("RPMNG")
                End If
            End While
        Catch
        Finally
            reader.Close()
        End Try

        ' Open items come from KundenFibuOP for the company in _FIR. The constant OPMNG of 1 makes
        ' the quantity mode count the items instead of summing amounts.
        sqlcmd.CommandText = "select OPYFLG,1 as OPMNG,OPBETR,OPWAER from KundenFibuOP where OPFIR=@FIR and OPPKNR=@KDN order by OPYFLG "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN_parm
        Try
            ' Open items go to row 13. Their month column comes from OPYFLG.
            aktRow += 1
            reader = sqlcmd.ExecuteReader
            While reader.Read
                kDatColumn = dicMonthCol(Month(Dbget("OPYFLG")))
                If radWRT.Checked Then
                    If AnwendungsSettings.showCurrency Then
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("OPWAER")
                    Else
                        dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("OPBETR")
                    End If
                Else : dgKD_Uebersicht(aktRow, kDatColumn) += Dbget("OPMNG")
                End If
            End While
        Catch
        Finally
            reader.Close()
        End Try

        Dim summe As Decimal
        Dim j As Integer
        ' Adds the twelve month columns of every row except the header. When the inner loop ends,
        ' j is 13, so each row's total lands in column 13. Unused rows 7 and 11 receive 0.
        For i = 1 To dgKD_Uebersicht.Rows.Count - 1
            summe = 0
            For j = 1 To 12
                summe += dgKD_Uebersicht(i, j)
            Next
            dgKD_Uebersicht(i, j) = summe
        Next

        ' Resumes drawing so the grid shows all accumulated cells at once.
        dgKD_Uebersicht.EndUpdate()

    End Sub
End Class
End Namespace
