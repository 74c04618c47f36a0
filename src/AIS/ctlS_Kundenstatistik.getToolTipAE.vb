' Builds an HTML tooltip that summarizes one customer's orders for one season, and handles the map
' zoom buttons and the filter toggles that reload the list. getToolTipAE first fills in the season
' table prefixes with String.Format and may swap the value column to the order currency. It then
' reads one row per order date, entry channel and currency, and keeps running totals while it
' appends table rows. Only if at least one row was produced does it wrap them in a header and a
' totals footer. The button, toggle and EAN handlers all call Fill_Liste to refresh the data.
Imports combit.ListLabel29
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Namespace AIS
Partial Public Class ctlS_Kundenstatistik
    Inherits UserControl

#Region "Events"
    ''' <summary>
    ''' Signature for handlers that receive a module name, a number and a tab name.
    ''' </summary>
    Public Delegate Sub show_AISModulEventHandler(Modul As String, Nr As Integer, Tab As String)

#End Region
#Region "Declarations"
#End Region
#Region "Procedures"


#Region "MAP Events"


    ''' <summary>
    ''' Has no declared return type, so it returns Object: the HTML string, or Nothing when no rows
    ''' were read.
    ''' </summary>
    Public Function getToolTipAE(KDN As Integer, NAM As String, SAI As Integer)

        ' Both {0} and {1} get the same getSaiKZ(SAI) prefix, while Artikel and
        ' Auftragseingangsweg stay unprefixed. Positions with ARMAR outside 1 to 5 count only
        ' toward MNG and WRT. For example, ARMAR 1 with qty 3 and value 30 plus ARMAR 7 with qty 2
        ' and value 20 gives WRT_1=30 and WRT=50. The left join keeps orders with no matching
        ' channel, leaving AWBEZ null.
        Dim _SQL = String.Format("
select AKBESTDAT,AWBEZ,AKWAEKZ, 
sum(case when ARMAR=1 then APMNG else 0 end) as MNG_1,sum(case when ARMAR=1 then APEUR else 0 end) as WRT_1, 
sum(case when ARMAR=2 then APMNG else 0 end) as MNG_2,sum(case when ARMAR=2 then APEUR else 0 end) as WRT_2, 
sum(case when ARMAR=3 then APMNG else 0 end) as MNG_3,sum(case when ARMAR=3 then APEUR else 0 end) as WRT_3, 
sum(case when ARMAR=4 then APMNG else 0 end) as MNG_4,sum(case when ARMAR=4 then APEUR else 0 end) as WRT_4, 
sum(case when ARMAR=5 then APMNG else 0 end) as MNG_5,sum(case when ARMAR=5 then APEUR else 0 end) as WRT_5, 
sum(APMNG) as MNG,sum(APEUR) as WRT 
from {0}AufKopf 
join {1}AufPos on AKAUFKEY=APAUFKEY 
join Artikel on ARARTKEY=APARTKEY
left join Auftragseingangsweg on AKAEW=AWAEW 
where AKFIR=@FIR and AKKDN=@KDN and APSAI=@SAI and APPGR<@PGR  
group by AKBESTDAT,AWBEZ,AKWAEKZ  
order by AKBESTDAT desc,AWBEZ ", AISUtils.getSaiKZ(SAI), AISUtils.getSaiKZ(SAI))

        ' Replace works on the finished SQL text, so every APEUR, inside each sum, becomes APWAE
        ' and all value columns switch to the order currency.
        If AISUtils.AnwendungsSettings.showCurrency Then
            _SQL = _SQL.Replace("APEUR", "APWAE")
        End If


        Dim SQLreader As SqlClient.SqlDataReader = Nothing

        Dim SQLcmd As New SqlClient.SqlCommand(_SQL, AISUtils._sqlcon)
        SQLcmd.Parameters.Clear()
        ' The firm is fixed to 1; only KDN, SAI and the PGR limit vary.
        SQLcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = 1
        SQLcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        SQLcmd.Parameters.Add(New SqlClient.SqlParameter("@SAI", SqlDbType.Int)).Value = SAI
        ' APPGR<@PGR drops positions whose product group is at or above this value.
        SQLcmd.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = AISUtils._PGR_Werbung

        Dim _date As Date
        Dim _QELLE As String = ""
        Dim _html As String = ""

        Dim summe_1 As Decimal = 0
        Dim summe_2 As Decimal = 0
        Dim summe_3 As Decimal = 0
        Dim summe_4 As Decimal = 0
        Dim summe_5 As Decimal = 0

        Dim summe_1b As Decimal = 0
        Dim summe_2b As Decimal = 0
        Dim summe_3b As Decimal = 0
        Dim summe_4b As Decimal = 0
        Dim summe_5b As Decimal = 0

        Dim summe_Wrt As Decimal = 0


        Dim _mng As Integer = 0

        Dim _Waehrung As String = "€"
        Dim _summe_Menge As Integer = 0
        Dim _summe_Wert As Decimal = 0

        'Responsive Size
        Dim _width As String = "90"

        Try
            SQLreader = SQLcmd.ExecuteReader
            While SQLreader.Read

                ' A null date leaves _date at Date.MinValue, which is still printed as a short
                ' date.
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("AKBESTDAT")) Then _date = SQLreader.GetDateTime(SQLreader.GetOrdinal("AKBESTDAT")) Else _date = Nothing
                ' Only the first six characters are kept, so "Kunden" matches only as the exact
                ' prefix. For example, "Kundenbesuch" becomes "Kunden" and then "Direkt".
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("AWBEZ")) Then _QELLE = Strings.Left(SQLreader.GetValue(SQLreader.GetOrdinal("AWBEZ")), 6).Replace("Kunden", "Direkt") Else _QELLE = ""
                ' A null AKWAEKZ keeps the previous currency. Because rows come newest first, the
                ' header shows the currency of the last non-null row read.
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("AKWAEKZ")) Then _Waehrung = SQLreader.GetString(SQLreader.GetOrdinal("AKWAEKZ"))


                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("WRT_1")) Then summe_1 = SQLreader.GetValue(SQLreader.GetOrdinal("WRT_1"))
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("WRT_2")) Then summe_2 = SQLreader.GetValue(SQLreader.GetOrdinal("WRT_2"))
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("WRT_3")) Then summe_3 = SQLreader.GetValue(SQLreader.GetOrdinal("WRT_3"))
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("WRT_4")) Then summe_4 = SQLreader.GetValue(SQLreader.GetOrdinal("WRT_4"))
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("WRT_5")) Then summe_5 = SQLreader.GetValue(SQLreader.GetOrdinal("WRT_5"))
                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("WRT")) Then summe_Wrt = SQLreader.GetValue(SQLreader.GetOrdinal("WRT"))

                If Not SQLreader.IsDBNull(SQLreader.GetOrdinal("MNG")) Then _mng = SQLreader.GetValue(SQLreader.GetOrdinal("MNG"))

                ' The "b" totals and _summe_Wert/_summe_Menge collect every row for the footer,
                ' while summe_1..5 hold only the current row.
                summe_1b += summe_1
                summe_2b += summe_2
                summe_3b += summe_3
                summe_4b += summe_4
                summe_5b += summe_5
                _summe_Wert += summe_Wrt
                _summe_Menge += _mng


                ' Builds one table row per group. A zero category value prints as a blank cell.
                ' "###,##0" rounds to whole units, so 1234.56 becomes "1,235" with the culture's
                ' separator. The thick right border separates the totals from the five category
                ' columns.
                _html += "<tr><td>" + _date.ToShortDateString + " &nbsp;</td><td>" + _QELLE + "</td><td style='text-align:right;'>" + _mng.ToString("#,##0") + "</td><td style='text-align:right;border-right:solid 3px;'>" + summe_Wrt.ToString("###,##0") + " </td><td style='text-align:right;'>" +
                    IIf(summe_1 <> 0, summe_1.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_2 <> 0, summe_2.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_3 <> 0, summe_3.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_4 <> 0, summe_4.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_5 <> 0, summe_5.ToString("###,##0"), " ") + " </td>" +
                "</tr>"

            End While
        Catch ex As Exception
            ' The error is only shown. Rows appended before the failure still produce a tooltip.
            XtraMessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the read threw; the shared AISUtils._sqlcon connection is left
            ' open for other callers.
            If SQLreader IsNot Nothing Then
                SQLreader.Close()
                SQLreader.Dispose()
            End If
            SQLcmd.Dispose()
        End Try

        ' Header and footer are added only when at least one row was built, so an empty result
        ' returns Nothing rather than an empty table.
        If _html <> "" Then
            ' The five category headers are in the same order as ARMAR 1 to 5 in the query, and
            ' each numeric column is fixed at _width pixels.
            _html = "<strong>Saison " + SAI.ToString + "</strong>  -  " + NAM + "<br>" +
            "<table style='border-collapse:collapse;padding:2px;'>" +
                "<tr style='font-weight:bold;text-align:right;border-bottom:solid 1px;'><td style='text-align:left;'>AE Datum</td><td style='text-align:left;'>E-Weg</td><td style='width:" + _width + "px;'>Menge</td><td style='width:" + _width + "px;'>Wert " + _Waehrung + "</td><td style='width:" + _width + "px;'>SM</td><td style='width:" + _width + "px;'>SF</td><td style='width:" + _width + "px;'>OL</td><td style='width:" + _width + "px;'>OP</td><td style='width:" + _width + "px;'>WB</td></tr>" +
                  _html +
                  "<tr style='font-weight:bold;border-top:solid 1px;'><td>Summe</td><td>&nbsp;</td><td style='text-align:right;'>" + _summe_Menge.ToString("#,##0") + "</td><td style='text-align:right;'>" + _summe_Wert.ToString("###,##0") + " </td><td style='text-align:right;'>" +
                    IIf(summe_1b <> 0, summe_1b.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_2b <> 0, summe_2b.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_3b <> 0, summe_3b.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_4b <> 0, summe_4b.ToString("###,##0"), " ") + " </td>" +
                    "<td style='text-align:right;'>" + IIf(summe_5b <> 0, summe_5b.ToString("###,##0"), " ") + " </td>" +
                "</tr>" +
            "</table>"


            Return _html
        Else
            Return Nothing
        End If

    End Function


    Public Sub btnZoomIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZoomIn.ItemClick
        ' Each click raises the map zoom by one level.
        MainMap.Zoom += 1
    End Sub

    Public Sub btnZoomOut_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZoomOut.ItemClick
        ' Each click lowers the map zoom by one level.
        MainMap.Zoom -= 1
    End Sub


#End Region

#End Region

#Region "Ereignisse"


    ''' <summary>
    ''' Any of the five MAR toggles changing its state reloads the list.
    ''' </summary>
    Public Sub btnPBR_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMAR_1.CheckedChanged, btnMAR_2.CheckedChanged, btnMAR_3.CheckedChanged, btnMAR_4.CheckedChanged, btnMAR_5.CheckedChanged

        Fill_Liste()

    End Sub


    ''' <summary>
    ''' Has no Handles clause, so it runs only where it is attached with AddHandler.
    ''' </summary>
    Public Sub btnUVTR_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Fill_Liste()

    End Sub


    ''' <summary>
    ''' Reloads the list on every change of the EAN field's value.
    ''' </summary>
    Public Sub txtEAN_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtEAN.EditValueChanged
        Fill_Liste()
    End Sub

#End Region

End Class
End Namespace
