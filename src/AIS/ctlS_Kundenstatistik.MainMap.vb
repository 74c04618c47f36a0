' Builds the hover and double-click behaviour of a customer map and a customer grid. Entering a
' map marker reads customer fields from the marker's Tag and queries the LJ and VJ order tables
' for per-brand sums. If that query returns no rows, it instead looks up the latest HJ order, then
' adds dunning data and shows everything as one HTML tooltip on MainMap. The entered marker is
' stored in memLastMarker so a later double-click on the map can raise show_AISModul for that
' customer, as a grid row double-click does. Moving over the grid's SAI columns sets tooltips
' through getToolTipAE.
Imports GMap.NET.MapProviders
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers


Namespace AIS
Partial Public Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

#Region "Map"

    ''' <summary>
    ''' The tooltip header is made by concatenating Tag fields with +, so each field must be present
    ''' in the marker's Tag.
    ''' </summary>
    Sub MainMap_OnMarkerEnter(item As GMapMarker) Handles MainMap.OnMarkerEnter
        Dim meldung As String = "<b>" + item.Tag("KDKDN").ToString + "</b><br> " +
            item.Tag("KDNAM").ToString.TrimEnd + "<br>" +
            item.Tag("KDSTR") + "<br>" + item.Tag("KDLND") + " " + item.Tag("KDPLZ") + " " + item.Tag("KDORT") + "<br>" +
            item.Tag("KPANSPR") + " " + item.Tag("KPTEL")

        ' Each order table feeds its amount into one column and 0 into the other, so grouping by
        ' brand and currency puts both sums side by side. The brand comes from ARMAR, or from
        ' APPBR when the article has no ARMAR.
        Dim strSQL As String = "
select MAMAR,MABEZ,AKWAEKZ,sum(AUFEURLJ) as AUFEURLJ,sum(AUFEURVJ) as AUFEURVJ 
from ( 
select APFIR,APPBR,ARMAR,AKWAEKZ,APEUR as AUFEURLJ, 0 as AUFEURVJ 
from LJAUFKOPF 
join LJAUFPOS on AKAUFKEY=APAUFKEY 
left join Artikel on ARARTKEY=APARTKEY 
where AKKDN=@KDN 
union all 
select APFIR,APPBR,ARMAR,AKWAEKZ, 0 as AUFEURLJ,APEUR as AUFEURVJ 
from VJAUFKOPF 
join VJAUFPOS on AKAUFKEY=APAUFKEY 
left join Artikel on ARARTKEY=APARTKEY
where AKKDN=@KDN 
) as AUF 
left join Marke on MAMAR=isnull(ARMAR,APPBR) 
group by MAMAR,MABEZ,AKWAEKZ  
order by MAMAR  
"

        ' Only the APEUR column references change to APWAE; the aliases AUFEURLJ and AUFEURVJ do
        ' not contain "APEUR" and stay as they are.
        If AISUtils.AnwendungsSettings.showCurrency Then
            strSQL = strSQL.Replace("APEUR", "APWAE")
        End If


        Dim sqlad As New SqlDataAdapter(strSQL, AISUtils._sqlcon)
        sqlad.SelectCommand.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = item.Tag("KDKDN")
        Dim dtAuf As New DataTable
        ' A failed Fill is swallowed, which leaves dtAuf empty and sends control to the HJ
        ' last-order branch below.
        Try
            sqlad.Fill(dtAuf)
        Catch ex As Exception
        Finally
            sqlad.Dispose()
        End Try

        Dim umsatzLJ As Decimal = 0.0D
        Dim umsatzVJ As Decimal = 0.0D
        Dim differenzUmsatz As Decimal = 0.0D
        Dim waehrung As String = "€"
        Dim tableText As String = ""

        If dtAuf.Rows.Count > 0 Then
            ' Column headers take the first three characters of dicSAI5 "SAI_1" and "SAI_2", so
            ' both entries must be at least three characters long.
            tableText = ("<p><table><tr><td>&nbsp;</td><td style='text-align:right;'><b>" & dicSAI5("SAI_1").Substring(0, 3) & " &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;</b></td><td style='text-align:right;'><b>" & dicSAI5("SAI_2").Substring(0, 3) & " &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;</b></td>") & "<td style='text-align:right;'><b>∆ &nbsp;&nbsp;&nbsp;</b></td></tr>"
            For i As Integer = 0 To dtAuf.Rows.Count - 1
                ' A zero VJ sum shows 0% instead of dividing. Otherwise, for example, LJ 1500 and
                ' VJ 1000 give 1500/1000-1 = 0.5, which the % format prints as "+50%".
                If dtAuf(i)("AUFEURVJ") = 0 Then
                    differenzUmsatz = 0
                Else
                    differenzUmsatz = (dtAuf(i)("AUFEURLJ") / dtAuf(i)("AUFEURVJ")) - 1
                End If


                ' The currency is overwritten on every row, so the total line below uses the
                ' currency of the last row.
                waehrung = dtAuf(i)("AKWAEKZ")


                tableText = tableText + "<tr>" +
                            "<td>" + dtAuf(i)("MABEZ").ToString + "</td>" +
                            "<td style='text-align:right;'>" + CDec(dtAuf(i)("AUFEURLJ")).ToString("###,##0 ") + waehrung + "</td>" +
                            "<td style='text-align:right;'> &nbsp; &nbsp; " + CDec(dtAuf(i)("AUFEURVJ")).ToString("###,##0 ") + waehrung + "</td>" +
                            "<td style='text-align:right;'> &nbsp; &nbsp; " + IIf(differenzUmsatz > 0, "+", "") + differenzUmsatz.ToString("###,##0%") + "</td>" +
                            "</tr>"


                ' Totals add every row regardless of AKWAEKZ, so mixed currencies are summed
                ' together.
                umsatzLJ += dtAuf(i)("AUFEURLJ")
                umsatzVJ += dtAuf(i)("AUFEURVJ")
            Next i



        Else

            ' Both values are independent MAX aggregates over AKFIR 1, so the SAI and the date may
            ' come from different orders. With no matching orders the aggregates are NULL, lastSAI
            ' stays 0 and nothing is appended.
            strSQL = "
select max(APSAI) as APSAI, max(AKBESTDAT) as AKBESTDAT 
from HJAufKopf 
join HJAufPos on AKAUFKEY=APAUFKEY 
where AKFIR=1 and AKKDN=@KDN "

            Dim sqlrea As SqlDataReader = Nothing
            Dim sqlcom As New SqlClient.SqlCommand(strSQL, AISUtils._sqlcon)
            sqlcom.Parameters.Clear()
            sqlcom.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = item.Tag("KDKDN")
            Dim lastSAI As Integer = 0
            Dim lastBESTDAT As DateTime
            Try
                sqlrea = sqlcom.ExecuteReader()
                If sqlrea.Read Then
                    If sqlrea.IsDBNull(sqlrea.GetOrdinal("APSAI")) = False Then
                        lastSAI = sqlrea.GetValue(sqlrea.GetOrdinal("APSAI"))
                    End If
                    If sqlrea.IsDBNull(sqlrea.GetOrdinal("AKBESTDAT")) = False Then
                        lastBESTDAT = sqlrea.GetDateTime(sqlrea.GetOrdinal("AKBESTDAT"))
                    End If

                End If
            Catch expo As Exception
                XtraMessageBox.Show(expo.Message)
            Finally
                If sqlrea IsNot Nothing Then
                    sqlrea.Close()
                    sqlrea.Dispose()
                End If
                sqlcom.Dispose()
            End Try
            If lastSAI <> 0 Then
                tableText = tableText & "<tr><td colspan='4'><b>letzter AE am " & lastBESTDAT.ToShortDateString & " &nbsp;(S" & lastSAI.ToString & ")</b></td></tr>"
            End If
        End If

        ' The ∑ line is added only when there are at least two brand rows. Its percentage uses the
        ' same ratio minus one rule as the per-row values.
        If dtAuf.Rows.Count > 1 Then
            If umsatzVJ = 0 Then
                differenzUmsatz = 0
            Else
                differenzUmsatz = (umsatzLJ / umsatzVJ) - 1
            End If
            tableText = tableText + "<tr><td>&nbsp;</td><td colspan='3'><hr /></td></tr>" +
            "<tr><td><b>∑</b></td><td style='text-align:right;'><b>" +
            umsatzLJ.ToString("###,##0 ") + waehrung + "</b></td><td style='text-align:right;'> &nbsp; &nbsp; <b>" +
                umsatzVJ.ToString("###,##0 ") + waehrung + "</b></td><td style='text-align:right;'> &nbsp; &nbsp; <b>" + IIf(differenzUmsatz > 0, "+", "") + differenzUmsatz.ToString("###,##0%") + "</b></td>" +
            "</tr></table></p>"

        End If

        ' The dunning block appears only when KFOFFEN is not DBNull and KFMAHNST is non-zero.
        ' KFMAHNST is printed as the Mahnbetrag in € format.
        If IsDBNull(item.Tag("KFOFFEN")) = False Then
            If item.Tag("KFMAHNST") <> 0 Then
                Dim anzahlMahnungen As Integer = item.Tag("KFMAHNST")
                Dim anzahlOffen As Integer = item.Tag("KFOFFEN")
                Dim letzteMahnung As Date = item.Tag("KFLMAHNDAT")


                tableText = tableText & "<p>" &
                            "<br />&nbsp;<table>" &
                            "<tr><td colspan='2' style='color:#ff0000;'><b>Mahnungsinformationen</b></td></tr>" &
                            "<tr><td>Offene Posten:</td><td style='text-align:right;'>" & anzahlOffen.ToString("###,##0€") & "</td></tr>" &
                            "<tr><td>Mahnbetrag:</td><td style='text-align:right;'>" & anzahlMahnungen.ToString("###,##0€") & "</td></tr>" &
                            "<tr><td>letzte Mahnung</td><td style='text-align:right;'>" & letzteMahnung.ToShortDateString & "</td></tr>" &
                            "</table>" &
                            "</p>"

            End If
        End If


        ' The tooltip is attached to the whole MainMap control, so each marker entry replaces the
        ' previous text.
        C1SuperTooltip1.SetToolTip(MainMap, meldung & tableText)

        ' Stored for MainMap_MouseDoubleClick. OnMarkerLeave does not clear it, so a double-click
        ' after leaving still opens the last entered marker's customer.
        memLastMarker = item
    End Sub

    ''' <summary>
    ''' Only the tooltip is removed here; memLastMarker keeps its value.
    ''' </summary>
    Sub MainMap_OnMarkerLeave(item As GMapMarker) Handles MainMap.OnMarkerLeave
        C1SuperTooltip1.SetToolTip(MainMap, Nothing)
    End Sub

    Sub btnMap_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoogleMap.CheckedChanged, btnGoogleHybridMap.CheckedChanged, btnBingHybridMap.CheckedChanged
        Set_Checked_MapProvider()
    End Sub

    ''' <summary>
    ''' The buttons are checked in a fixed order and the first checked one wins. With none checked,
    ''' the map falls back to GoogleMap.
    ''' </summary>
    Sub Set_Checked_MapProvider()
        If btnGoogleMap.Checked = True Then
            MainMap.MapProvider = GMapProviders.GoogleMap
        ElseIf btnGoogleHybridMap.Checked = True Then
            MainMap.MapProvider = GMapProviders.GoogleHybridMap
        ElseIf btnBingHybridMap.Checked = True Then
            MainMap.MapProvider = GMapProviders.BingHybridMap
        Else
            MainMap.MapProvider = GMapProviders.GoogleMap
        End If
    End Sub

    ''' <summary>
    ''' Maps a colour name to a marker icon. Any name not listed, including a differently cased one,
    ''' gets red_small.
    ''' </summary>
    Function GetMarker(color As String) As GMarkerGoogleType
        Select Case color
            Case "black"
                Return GMarkerGoogleType.black_small
            Case "red"
                Return GMarkerGoogleType.red_dot
            Case "purple"
                Return GMarkerGoogleType.purple_dot
            Case "orange"
                Return GMarkerGoogleType.orange_small
            Case "green"
                Return GMarkerGoogleType.green
            Case Else
                Return GMarkerGoogleType.red_small
        End Select
    End Function

    ''' <summary>
    ''' Exits when no row is focused, and raises show_AISModul only for a non-zero KDKDN, opening
    ''' the Kundenstamm module on tabAllgemein.
    ''' </summary>
    Public Sub vwKundenliste_DoubleClick(sender As Object, e As EventArgs) Handles vwKundenliste.DoubleClick
        Dim ro As DataRow = vwKundenliste.GetDataRow(vwKundenliste.FocusedRowHandle)
        If ro Is Nothing Then Exit Sub
        Dim kdn As Integer = ro("KDKDN")

        If kdn <> 0 Then
            RaiseEvent show_AISModul("Kundenstamm", kdn, "tabAllgemein")
        End If
    End Sub

    Public Sub MainMap_MouseDoubleClick(sender As Object, e As Windows.Forms.MouseEventArgs) Handles MainMap.MouseDoubleClick
        If memLastMarker Is Nothing Then
            Exit Sub
        End If

        ' Reads the customer number from the last marker entered, not from the mouse position of
        ' the double-click.
        Dim kdn As Integer = memLastMarker.Tag("KDKDN")

        If kdn <> 0 Then
            RaiseEvent show_AISModul("Kundenstamm", kdn, "tabAllgemein")
        End If
    End Sub

#End Region

#Region "Tooltipps Kundenliste"

    Public Sub VwKundenliste_MouseMove(sender As Object, e As Windows.Forms.MouseEventArgs) Handles vwKundenliste.MouseMove
        ' Hit-testing the mouse position gives the row handle and column. Outside a data cell, or
        ' with no data row, the tooltip is cleared.
        Dim vi As GridHitInfo = vwKundenliste.CalcHitInfo(e.Location)
        Dim dr As DataRow = vwKundenliste.GetDataRow(vi.RowHandle)

        If vi.InRowCell = False OrElse dr Is Nothing Then
            C1SuperTooltip1.SetToolTip(dgKundenliste, Nothing)
            Exit Sub
        End If

        Dim kdn As Integer = dr.Item("KDKDN")
        ' Joins the name, contact person and phone into the text passed to getToolTipAE; the
        ' fields are concatenated with +.
        Dim ansprechpartner As String = dr.Item("KDNAM") + " - " + dr.Item("KPANSPR") + " " + dr.Item("KPTEL")
        Dim sai As Integer = 0


        ' Each SAI column passes a fixed value to getToolTipAE, descending by one from 67 for
        ' colSAI_1 to 63 for colSAI_5. Every other column clears the tooltip.
        If vi.Column Is colSAI_1 Then
            sai = 67
            C1SuperTooltip1.SetToolTip(dgKundenliste, getToolTipAE(kdn, ansprechpartner, sai))
        ElseIf vi.Column Is colSAI_2 Then
            sai = 66
            C1SuperTooltip1.SetToolTip(dgKundenliste, getToolTipAE(kdn, ansprechpartner, sai))
        ElseIf vi.Column Is colSAI_3 Then
            sai = 65
            C1SuperTooltip1.SetToolTip(dgKundenliste, getToolTipAE(kdn, ansprechpartner, sai))
        ElseIf vi.Column Is colSAI_4 Then
            sai = 64
            C1SuperTooltip1.SetToolTip(dgKundenliste, getToolTipAE(kdn, ansprechpartner, sai))
        ElseIf vi.Column Is colSAI_5 Then
            sai = 63
            C1SuperTooltip1.SetToolTip(dgKundenliste, getToolTipAE(kdn, ansprechpartner, sai))
        Else
            C1SuperTooltip1.SetToolTip(dgKundenliste, Nothing)
        End If

    End Sub

#End Region

End Class
End Namespace
