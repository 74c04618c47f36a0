Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    'Bei der Berichterstellung für statistischen Zweck Aufruf aus Kundenkarteikasten Gutschrift 
    Function getGUT_Tooltip(ByVal KDN As Integer, ByVal Monat As Integer, ByVal Titel As String, ByVal Zusatzbedingung As String) As String


        ' Builds an HTML tooltip table of grouped RKRCHART=20 rows for customer KDN and returns
        ' it. A Zusatzbedingung that mentions AKAEW is dropped entirely, because neither SELECT
        ' below reads an AK table, so such a condition could not resolve against the LJ or VJ
        ' tables.
        If Zusatzbedingung.Contains("AKAEW") Then Zusatzbedingung = ""

        ' Runs the same grouped query against the LJ and the VJ table pairs and combines them with
        ' union all, so rows from both are kept side by side and the final order by sorts the
        ' combined result. The Artikel join is added only when Zusatzbedingung contains "and AR",
        ' so such a condition finds its columns. Monat 0 omits the month filter; otherwise only
        ' the month number is compared, so Monat 3 matches March of every year present.
        sqlcmd.CommandText = "select RPSAI,RKRCHDAT,RKPBR,RKRCH,RPART,RPPGR,PGBEZ,RKVALDAT,sum(RPMNG) as RPMNG,sum(RPEUR) as RPEUR,sum(RPWAE) as RPWAE,RKWAEKZ from LJRECHKOPF " +
                             "join LJRECHPOS on RKRCHKEY=RPRCHKEY " + IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on RPARTKEY=ARARTKEY ", "") +
                             "left join Produktgruppe on RPPGR=PGPGR " +
                             "where RKKDN=@KDN and RKRCHART=20 " + Zusatzbedingung + IIf(Monat = 0, "", "and month(RKRCHDAT)=@MONAT ") +
                             "group by RPSAI,RKRCHDAT,RKPBR,RKRCH,RPART,RPPGR,PGBEZ,RKVALDAT,RKWAEKZ " +
                             "union all " +
                             "select RPSAI,RKRCHDAT,RKPBR,RKRCH,RPART,RPPGR,PGBEZ,RKVALDAT,sum(RPMNG) as RPMNG,sum(RPEUR) as RPEUR,sum(RPWAE) as RPWAE,RKWAEKZ " +
                             "from VJRECHKOPF " +
                             "join VJRECHPOS on RKRCHKEY=RPRCHKEY " + IIf(Zusatzbedingung.Contains("and AR"), "join Artikel on RPARTKEY=ARARTKEY ", "") +
                             "left join Produktgruppe on RPPGR=PGPGR " +
                             "where RKKDN=@KDN and RKRCHART=20 " + Zusatzbedingung + IIf(Monat = 0, "", "and month(RKRCHDAT)=@MONAT ") +
                             "group by RPSAI,RKRCHDAT,RKPBR,RKRCH,RPART,RPPGR,PGBEZ,RKVALDAT,RKWAEKZ " +
                             "order by RKRCHDAT,RKPBR,RKRCH "

        ' Parameters are cleared first because sqlcmd is shared with the other tooltip builders,
        ' which add their own sets.
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        ' @MONAT is always bound, even when Monat is 0 and the SQL text contains no placeholder
        ' for it.
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@MONAT", SqlDbType.Int)).Value = Monat

        ' Header row with eight columns; the data rows and the colspan values of the Total row
        ' below must keep this count.
        ToolTipText = "<b>" + Titel + "</b>" +
                      "<table border='0'>" +
                           "<tr>" +
                              "<td><b>" + sprache("Sai") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Lieferung") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Marke") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Gutschrift") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Artikel") + "&nbsp;</b></td>" +
                              "<td><b>" + sprache("Valuta") + "</b> &nbsp;</td>" +
                              "<td style='text-align:right'><b>" + sprache("Menge") + "</b> &nbsp;</td>" +
                              "<td style='text-align:right'><b>" + sprache("Wert") + "</b></td>" +
                           "</tr>"
        Try
            reader = sqlcmd.ExecuteReader()
            ' Running sums are reset only after the reader opens and grow only with rows actually
            ' read.
            Summe_MNG = 0
            Summe_WRT = 0
            While reader.Read

                Dim Datum As Date = Dbget("RKRCHDAT")
                Dim ValDat As Date = Dbget("RKVALDAT")

                ' The article cell shows RPART only for product groups below _PGR_Werbung,
                ' followed by the trimmed PGBEZ; other groups show PGBEZ alone. IIf evaluates both
                ' arguments, so RPART is read even when it is not shown.
                ToolTipText += "<tr>" +
                                    "<td>" + Dbget("RPSAI").ToString + " &nbsp;</td>" +
                                    "<td>" + Datum.ToString("dd.MM.yy") + " &nbsp;</td>" +
                                    "<td>" + getDIC(dicPBR, Dbget("RKPBR"), False) + " &nbsp;</td>" +
                                    "<td>" + Dbget("RKRCH").ToString + "</td>" +
                                    "<td>" + IIf(Dbget("RPPGR") < _PGR_Werbung, Dbget("RPART").ToString + " ", "") + Dbget("PGBEZ").ToString.TrimEnd + " &nbsp;</td>" +
                                    "<td>" + ValDat.ToString("dd.MM.yy") + "</td>" +
                                    "<td style='text-align:right'>" + Dbget("RPMNG", "#,###,##0 St.").ToString + " &nbsp;</td>"

                ' The shown value and the sum below must take the same branch, RPWAE when
                ' showCurrency is set and RPEUR otherwise, so the Total matches the rows.
                If AnwendungsSettings.showCurrency Then   'Euro in WAEhrung darstellen 29.8.2024
                    ToolTipText += "<td style='text-align:right'>" + Dbget("RPWAE", "##,###,##0 " & _WAE).ToString + "</td>" +
                                   "</tr>"
                Else
                    ToolTipText += "<td style='text-align:right'>" + Dbget("RPEUR", "##,###,##0 " & _WAE).ToString + "</td>" +
                                   "</tr>"
                End If

                Summe_MNG += Dbget("RPMNG")
                If AnwendungsSettings.showCurrency Then   'Euro in WAEhrung darstellen 29.8.2024
                    Summe_WRT += Dbget("RPWAE")
                Else
                    Summe_WRT += Dbget("RPEUR")
                End If


            End While
            reader.Close()
        Catch ex As Exception
            ' On any error the message is shown and the reader closed, but the method continues
            ' and appends the Total row from whatever rows were summed before the failure.
            MsgBox(ex.Message)
            reader.Close()
        End Try

        ToolTipText += "<tr><td colspan='8'><hr></td></tr>"
        ' One label cell plus colspan 5 fills the six text columns, leaving the sums under Menge
        ' and Wert. With the pattern ##,###,##0 St., a sum of 1234.6 renders as 1,235 St. under a
        ' culture using comma grouping.
        ToolTipText += "<tr>" +
                             "<td><b>Total</b></td>" +
                             "<td colspan='5'>&nbsp;</td>" +
                             "<td style='text-align:right;'>&nbsp; <b>" + Summe_MNG.ToString("##,###,##0 St.") + "</b> &nbsp;</td>" +
                             "<td style='text-align:right;'><b>" + Summe_WRT.ToString("##,###,##0 " & _WAE) + "</b></td>" +
                        "</tr>"

        Return ToolTipText
    End Function

    ''' <summary>
    ''' Builds an HTML tooltip of KundenFibuOP rows for OPPKNR = KDN, with a Mahninfo column whose
    ''' header keeps its text only if some row has OPMSTF above zero.
    ''' </summary>
    Function getFIB_Tooltip(ByVal KDN As Integer, ByVal Monat As Integer, ByVal Titel As String) As String

        ' Set inside the read loop once any OPMSTF is positive; checked after the loop to decide
        ' whether the Mahninfo header keeps its text.
        Dim ShowCalc As Boolean = False

        ' Monat 0 omits the month condition; otherwise month(OPYFLG) must equal Monat, in any
        ' year.
        sqlcmd.CommandText = "select OPYFLG,OPXTSC,OPBLNR,OPYRCH,OPYVLT,OPBETR,OPWAER,OPWESL,OPMSTF,OPYMAN from KundenFibuOP where OPPKNR=@KDN " +
                             IIf(Monat = 0, "", "and month(OPYFLG)=@MONAT ") +
                             "order by OPYFLG,OPXTSC,OPBLNR "

        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@MONAT", SqlDbType.Int)).Value = Monat
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        ToolTipText = "<table border='0'><tr><td colspan='7'><b>" + Titel + "</b><br />&nbsp;</td></tr>" +
                             "<tr>" +
                              "<td><b>" + sprache("Fällig ab") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Marke") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Beleg") + "</b> &nbsp;</td>" +
                              "<td><b>" + sprache("Belegdatum") + "&nbsp;</b></td>" +
                              "<td><b>" + sprache("Valuta") + "</b> &nbsp;</td>" +
                              "<td style='text-align:right'><b>" + sprache("Wert") + "</b> &nbsp;</td>" +
                              "<td style='text-align:right'><b>" + sprache("Mahninfo") + "</b></td>" +
                           "</tr>"

        Try
            reader = sqlcmd.ExecuteReader()

            Summe_WRT = 0
            While reader.Read

                Dim Faellig As Date = Dbget("OPYFLG")
                Dim Datum As Date = Dbget("OPYRCH")
                Dim ValDat As Date = Dbget("OPYVLT")

                ToolTipText += "<tr>" +
                                   "<td>" + Faellig.ToString("dd.MM.yy") + " &nbsp;</td>" +
                                   "<td>" + getDIC(dicFibuText, Dbget("OPXTSC"), False) + " &nbsp;</td>" +
                                   "<td>" + Dbget("OPBLNR").ToString + "</td>" +
                                   "<td>&nbsp;&nbsp;&nbsp;" + Datum.ToString("dd.MM.yy") + "</td>" +
                                   "<td>" + ValDat.ToString("dd.MM.yy") + "</td>"
                ' The value cell uses OPWAER when showCurrency is set, else OPBETR with a fixed €
                ' pattern; the sum below follows the same choice.
                If AnwendungsSettings.showCurrency Then   'Euro in WAEhrung darstellen 29.8.2024
                    ToolTipText += "<td style='text-align:right'>" + Dbget("OPWAER", "##,###,##0 " & _WAE).ToString + "</td>"
                Else
                    ToolTipText += "<td style='text-align:right'>" + Dbget("OPBETR", "#,###,##0 €").ToString + "</td>"
                End If

                ' A zero OPMSTF shows an empty cell, and an OPYMAN whose year is 1, the DateTime
                ' minimum, shows empty instead of a date.
                ToolTipText += "<td style='text-align:center'>" + IIf(Dbget("OPMSTF") <> 0, Dbget("OPMSTF").ToString, "") + " &nbsp;</td>" +
                               "<td>" + IIf(Year(Dbget("OPYMAN")) = 1, "", Dbget("OPYMAN").ToShortDateString) + "</td>" +
                               "</tr>"
                If AnwendungsSettings.showCurrency Then   'Euro in WAEhrung darstellen 29.8.2024
                    Summe_WRT += Dbget("OPWAER")
                Else
                    Summe_WRT += Dbget("OPBETR")
                End If


                If Dbget("OPMSTF") > 0 Then ShowCalc = True


            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            reader.Close()
        End Try

        ' Without any positive OPMSTF, every occurrence of the localized Mahninfo text is removed
        ' from the tooltip; the header cell itself stays, so the column count is unchanged.
        If ShowCalc = False Then ToolTipText = ToolTipText.Replace(sprache("Mahninfo"), "")

        ToolTipText += "<tr><td colspan='8'><hr></td></tr>"
        ' Total plus four empty cells places the sum under the Wert column.
        ToolTipText += "<tr>" +
                            "<td><b>Total</b></td>" +
                            "<td colspan='4'>&nbsp;</td>" +
                            "<td style='text-align:right;'><b>" + Summe_WRT.ToString("##,###,##0 " & _WAE) + "</b></td>" +
                       "</tr>"


        Return ToolTipText
    End Function


    Sub pbxMarken_MouseEnter(sender As Object, e As EventArgs) Handles pbxMarke4.MouseEnter, pbxMarke3.MouseEnter, pbxMarke2.MouseEnter, pbxMarke1.MouseEnter, pbxMarke5.MouseEnter
        ' Entering any of the five pbxMarke boxes passes that box's Tag together with
        ' dgKD_Uebersicht.Tag to fill_KD_Uebersicht; sender is typed Object, so .tag is resolved
        ' late-bound at run time.
        fill_KD_Uebersicht(dgKD_Uebersicht.Tag, sender.tag)
    End Sub

    Sub pbxMarken_MouseLeave(sender As Object, e As EventArgs) Handles pbxMarke4.MouseLeave, pbxMarke3.MouseLeave, pbxMarke2.MouseLeave, pbxMarke1.MouseLeave, pbxMarke5.MouseLeave
        ' Leaving a box calls the same routine with 0 in place of the box's Tag.
        fill_KD_Uebersicht(dgKD_Uebersicht.Tag, 0)
    End Sub


End Class
End Namespace
