' Builds a customer sales statistic from ribbon filters, loads it into the grid, and can plot the
' same rows as markers on a map. Fill_Liste turns the checked buttons and the EAN box into one
' WHERE fragment and puts it into a large pivot query. It fills ds.Kundenliste, sets the amount
' formats, and then either draws the map or focuses the grid. Fill_MAP reads the rows the grid
' view currently shows, so it needs a prior Fill_Liste. Switching tabs and changing the grid
' filter both go through RefreshMap, which redraws only while the map tab is selected.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTab

Namespace AIS
Partial Public Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    Public Sub Fill_Liste()
        Me.Visible = True

        ' Collects the checked ARMAR values 1 to 5; if none is checked, the query gets no ARMAR
        ' condition at all.
        Dim mar As New List(Of Integer)
        If btnMAR_1.Checked Then mar.Add(1)
        If btnMAR_2.Checked Then mar.Add(2)
        If btnMAR_3.Checked Then mar.Add(3)
        If btnMAR_4.Checked Then mar.Add(4)
        If btnMAR_5.Checked Then mar.Add(5)

        ' Base condition shared by every order-table branch: AKFIR=1 and APPGR below
        ' AISUtils._PGR_Werbung, written into the SQL as a literal.
        Dim cdn As String = String.Format("where AKFIR=1 and APPGR<{0} ", AISUtils._PGR_Werbung)
        If mar.Count > 0 Then
            ' One value uses equality, several use IN; with buttons 2 and 4 checked this appends
            ' "and ARMAR in (2,4) ".
            If mar.Count = 1 Then
                cdn += "and ARMAR=" + String.Join("", mar) + " "
            Else
                cdn += "and ARMAR in (" + String.Join(",", mar) + ") "
            End If
        End If

        'Usertypen filtern------------------------------------------------------------
        For Each bCI As DevExpress.XtraBars.BarCheckItemLink In rpgUVTR.ItemLinks
            If bCI.IsChecked Then
                ' Val reads only the leading digits of the caption's first three characters and
                ' gives 0 for text, so a caption starting "123" yields 123 and others fall below
                ' the threshold.
                Dim usr As Int32 : usr = CInt(Val(bCI.Caption.Substring(0, 3)))
                ' Each checked user above 100 adds its own AND, so a customer must appear in
                ' Kunden_PBR for every checked user.
                If usr > 100 Then cdn += " and AKKDN in (select distinct KPKDN from Kunden_PBR where KPAISUSR1=" + usr.ToString + ")"
            End If
        Next
        '-----------------------------------------------------------------------------

        'Artikel Artikel Filter EAN---------------------------------------------------
        If Val(txtEAN.EditValue) > 0 Then cdn += String.Format(" and APARTKEY=(select top 1 AEARTKEY from ArtikelEAN where AEEAN={0} and AEVAR=1 order by AESAI desc)", Val(txtEAN.EditValue))
        '-----------------------------------------------------------------------------

        Dim sJoin As String : sJoin = ""
        ' ARMAR is a column of ARTIKEL, so the join is added exactly when the ARMAR condition is
        ' present; otherwise the order tables are queried unjoined.
        If cdn.Contains("ARMAR") Then sJoin = "join ARTIKEL on ARARTKEY=APARTKEY "

        Dim sql As String
        ' Placeholders {0},{2},{4},{6},{8} take sJoin and the odd ones take cdn, so all five
        ' order-table branches share the same join and filter. APEUR is summed per firm, customer,
        ' APSAI and currency, and APSAI values 67 down to 63 are pivoted into SAI_1 to SAI_5. Open
        ' amounts come from the LJ and VJ tables only and are priced at APEUR/APMNG per unit, with
        ' 0 when the quantity is 0. The PBR pivot counts rows per KPPBR 1 to 5. MARKERCOLOR is
        ' green only when the [66] sum is positive.
        sql = String.Format("
select AKFIR,AKKDN as KDKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2) as KDNAM,KDSTR,KDLND,KDPLZ,KDORT,AKWAEKZ, 
[67] as SAI_1, [66] as SAI_2, [65] as SAI_3, [64] as SAI_4, [63] as SAI_5, [1] as PBR_1, [2] as PBR_2, [3] as PBR_3, [4] as PBR_4, [5] as PBR_5, 
case when KFOFFEN>0 then KFOFFEN else null end as KFOFFEN,KFMAHNST1+KFMAHNST2+KFMAHNST3+KFMAHNST4 as KFMAHNST,KFLMAHNDAT,KFWAE,LJOFFENMNG,LJOFFENEUR,VJOFFENMNG,VJOFFENEUR,KBANZ,KBB2B,KBLASTDAT, 
KDGEOLAT,KDGEOLNG,KPANSPR,KPTEL,KDWWW,case when KDKP1EMAIL<>'' then KDKP1EMAIL else KDHVEMAIL end as KDEMAIL,KDRCHEMAIL,KDAKTDAT,NOS_ANT,CUL_ANT,case when [66]>0 then 'green' else 'red' end as MARKERCOLOR 
from 
(select AKFIR,AKKDN,APSAI,AKWAEKZ,sum(APEUR) as APEUR
from 
(select AKFIR,AKKDN,APSAI,APEUR,AKWAEKZ 
from LJAUFPOS 
join LJAUFKOPF on AKAUFKEY=APAUFKEY 
{0} 
{1} 
union all 
select AKFIR,AKKDN,APSAI,APEUR,AKWAEKZ 
from VJAUFPOS 
join VJAUFKOPF on AKAUFKEY=APAUFKEY 
{2} 
{3} 
union all 
select AKFIR,AKKDN,APSAI,APEUR,AKWAEKZ 
from HJAUFPOS 
join HJAUFKOPF on AKAUFKEY=APAUFKEY 
{4} 
{5}
) as DetailTable 
group by AKFIR,AKKDN,APSAI,AKWAEKZ 
) as SumTable
PIVOT 
( 
  sum(APEUR)  
  for APSAI IN ( [67], [66], [65], [64], [63] ) 
) as PivotTableAE 
join Kunden on AKKDN=KDKDN 
left join KundenFibu on KFFIR=AKFIR and KFKDN=KDKDN 
left join Kunden_B2B on KBFIR=AKFIR and KBKDN=KDKDN 
left join (select AKKDN as KDN_NOS,case when MNG_TOT<>0 then MNG_NOS*100/MNG_TOT else 0 end as NOS_ANT, case when MNG_TOT_CUL<>0 then MNG_CUL*100/MNG_TOT_CUL else 0 end as CUL_ANT from (select AKKDN, sum(case when ARNOS=1 then APMNG else 0 end) as MNG_NOS,sum(APMNG) as MNG_TOT, sum(case when ARCUL=1 then APMNG else 0 end) as MNG_CUL, sum(case when ARPBR=2 then APMNG else 0 end) as MNG_TOT_CUL from (select AKKDN,ARPBR,ARNOS,ARCUL,APMNG from LJAUFKopf join LJAufPos on AKAUFKEY=APAUFKEY join Artikel on ARARTKEY=APARTKEY where APPGR<@PGR union all select AKKDN,ARPBR,ARNOS,ARCUL,APMNG from VJAUFKopf join VJAufPos on AKAUFKEY=APAUFKEY join Artikel on ARARTKEY=APARTKEY where APPGR<@PGR union all select AKKDN,ARPBR,ARNOS,ARCUL,APMNG from HJAUFKopf join HJAufPos on AKAUFKEY=APAUFKEY join Artikel on ARARTKEY=APARTKEY where APPGR<@PGR ) as T1 group by AKKDN) as T2 ) as T_NOSCUL on KDN_NOS=KDKDN  
left join (select KPFIR,KPKDN,KPPBR,max(KPTELVW+' '+KPTELNR) over (partition by KPFIR,KPKDN ) as KPTEL,max(KPANSPR) over (partition by KPFIR,KPKDN ) as KPANSPR from Kunden_PBR where KPFIR=1) as PivTab1  PIVOT (count (KPPBR) for KPPBR in ([1], [2], [3], [4], [5]) ) as PVT on AKKDN=KPKDN  
left join (select AKKDN as KDN_OFFEN,sum(LJMNG-LJFAKTMNG) as LJOFFENMNG,sum((LJMNG-LJFAKTMNG)*(case when LJMNG=0 then 0 else LJEUR/LJMNG end)) as LJOFFENEUR,sum(VJMNG-VJFAKTMNG) as VJOFFENMNG,sum((VJMNG-VJFAKTMNG)*(case when VJMNG=0 then 0 else VJEUR/VJMNG end)) as VJOFFENEUR from (select AKKDN,APMNG as LJMNG,APFAKTMNG as LJFAKTMNG,APEUR as LJEUR, 0 as VJMNG, 0 as VJFAKTMNG, 0 as VJEUR from LJAUFKOPF left join LJAUFPOS on AKAUFKEY=APAUFKEY {6} {7} union all select AKKDN,0 as LJMNG, 0 as LJFAKTMNG, 0 as LJEUR,APMNG as VJMNG,APFAKTMNG as VJFAKTMNG,APEUR as VJEUR from VJAUFKOPF left join VJAUFPOS on AKAUFKEY=APAUFKEY {8} {9}) as T1 group by AKKDN) as T_OFFEN on KDN_OFFEN=KDKDN 
where KDPLZ<>'95448' 
order by SAI_1 desc, SAI_2 desc, SAI_3 desc, SAI_4 desc, SAI_5 desc ",
sJoin, cdn, sJoin, cdn, sJoin, cdn, sJoin, cdn, sJoin, cdn)

        Dim da As New SqlClient.SqlDataAdapter(sql, AISUtils._sqlcon)
        ' @PGR is used only by the NOS/CUL subquery and gets the same threshold that cdn embeds as
        ' text.
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = AISUtils._PGR_Werbung
        Try
            ' Clearing first keeps a refill from appending to earlier rows.
            ds.Kundenliste.Clear()
            dgKundenliste.Refresh()
            da.Fill(ds.Kundenliste)

            dgKundenliste.DataSource = ds.Kundenliste.DefaultView
            ' The grid's Tag keeps the exact SQL text that produced the current rows.
            dgKundenliste.Tag = da.SelectCommand.CommandText
        Catch ex As Exception
            ' A failed load is only shown to the user; formatting and the map step below still run
            ' on whatever the table holds.
            XtraMessageBox.Show(ex.Message)
        Finally
            da.Dispose()
        End Try

        ' Called with no sender after the grid has new data, so the external filter is applied
        ' again to the new rows.
        dxGridFilter.SetFilter(Nothing, System.EventArgs.Empty)

        'Umsatz darstellen (Euro & Waehrung)--------------------------------------------------
        If AISUtils.AnwendungsSettings().showCurrency Then
            ' n0 means thousands separators and no decimals; in currency mode the euro sign is
            ' dropped and the currency-code column is shown next to the amounts.
            colSAI_1.DisplayFormat.FormatString = "{0:n0}"
            colSAI_2.DisplayFormat.FormatString = "{0:n0}"
            colSAI_3.DisplayFormat.FormatString = "{0:n0}"
            colSAI_4.DisplayFormat.FormatString = "{0:n0}"
            colSAI_5.DisplayFormat.FormatString = "{0:n0}"
            colLJOFFENEUR.DisplayFormat.FormatString = "{0:n0}"
            colVJOFFENEUR.DisplayFormat.FormatString = "{0:n0}"

            colAKWAEKZ.Visible = True
        Else
            ' Without the currency setting every amount gets a euro suffix and the currency code
            ' stays hidden.
            colSAI_1.DisplayFormat.FormatString = "{0:n0}€"
            colSAI_2.DisplayFormat.FormatString = "{0:n0}€"
            colSAI_3.DisplayFormat.FormatString = "{0:n0}€"
            colSAI_4.DisplayFormat.FormatString = "{0:n0}€"
            colSAI_5.DisplayFormat.FormatString = "{0:n0}€"
            colLJOFFENEUR.DisplayFormat.FormatString = "{0:n0}€"
            colVJOFFENEUR.DisplayFormat.FormatString = "{0:n0}€"

            colAKWAEKZ.Visible = False
        End If
        '-------------------------------------------------------------------------------------

        If tabKunde.SelectedTabPage Is tabMap Then
            ' The map is redrawn only when it is visible; otherwise focus returns to the grid.
            Fill_MAP()
        Else
            dgKundenliste.Focus()
        End If
    End Sub

    Public Sub Finish()

    End Sub

    Public Sub BtnFilterReset_Click(sender As Object, e As EventArgs) Handles btnFilterReset.ItemClick
        dxGridFilter.SetFilterReset(dgKundenliste)
    End Sub

    Public Sub BtnOPT_TXTsearch_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOPT_TXTsearch.CheckedChanged
        ' sender is read late-bound; its checked state decides between showing and hiding the find
        ' panel.
        If sender.checked Then
            vwKundenliste.ShowFindPanel()
        Else
            vwKundenliste.HideFindPanel()
        End If
    End Sub

    Public Sub BtnOPT_Autofilter_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOPT_Autofilter.CheckedChanged
        vwKundenliste.OptionsView.ShowAutoFilterRow = btnOPT_Autofilter.Checked
    End Sub

    Public Sub btnOPT_Adresse_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOPT_Adresse.CheckedChanged
        colKDSTR.Visible = sender.checked
        colKDLND.Visible = sender.checked
        ' The state column follows AISUtils.showStaat rather than the button, unlike the other
        ' address and contact columns.
        colKDSTATE.Visible = AISUtils.showStaat()
        colKDPLZ.Visible = sender.checked
        colKDORT.Visible = sender.checked

        colKPANSPR.Visible = sender.checked
        colKPTEL.Visible = sender.checked
        colKDWWW.Visible = sender.checked
        colKDEMAIL.Visible = sender.checked
        colKDRCHEMAIL.Visible = sender.checked
    End Sub

    Public Sub BtnOPT_Fontsize_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOPT_Fontsize.CheckedChanged
        If sender.checked Then
            ' DefaultFont is a shared DevExpress setting, so the size change reaches DevExpress
            ' appearances beyond this control; Refresh then repaints this control.
            DevExpress.Utils.AppearanceObject.DefaultFont = New System.Drawing.Font("Tahoma", 11)
        Else
            DevExpress.Utils.AppearanceObject.DefaultFont = New System.Drawing.Font("Tahoma", 9)
        End If
        Me.Refresh()
    End Sub

#Region "MapFunction"

    Public Sub tabKunde_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabKunde.SelectedPageChanged
        ' The map group shows only on the map tab, and RefreshMap does nothing on other tabs.
        grpGEOMAP.Visible = (tabKunde.SelectedTabPage Is tabMap)
        RefreshMap()
    End Sub

    Public Sub dxGridFilter_FilterChanged(sender As Object, e As EventArgs) Handles dxGridFilter.FilterChanged
        ' Redrawing on filter change makes the markers match the rows left visible in the grid.
        RefreshMap()
    End Sub

    Public Sub RefreshMap()
        If tabKunde.SelectedTabPage Is tabMap Then
            Fill_MAP()
        End If
    End Sub

    Public Sub Fill_MAP()
        Set_Checked_MapProvider()
        ' Old markers are removed first so repeated calls do not stack duplicates.
        layer.Markers.Clear()

        ' Row indexes refer to the view, so only rows that pass the current grid filter are
        ' plotted.
        Dim rows As Int32 = vwKundenliste.DataRowCount
        For idx As Int32 = 0 To rows - 1
            Dim ro As DataRow = vwKundenliste.GetDataRow(idx)
            ' Rows missing either coordinate are skipped rather than placed at a default point.
            If Not ro("KDGEOLAT") Is DBNull.Value AndAlso Not ro("KDGEOLNG") Is DBNull.Value Then
                Dim ptRadeberg As New GMap.NET.PointLatLng(CType(ro("KDGEOLAT"), Single), CType(ro("KDGEOLNG"), Single))
                ' The marker image comes from GetMarker using the row's MARKERCOLOR, which the
                ' query sets to 'green' or 'red'.
                Dim mkrCustomer As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(ptRadeberg, GetMarker(CStr(ro("MARKERCOLOR"))))
                mkrCustomer.ToolTip = New GMap.NET.WindowsForms.ToolTips.GMapRoundedToolTip(mkrCustomer)
                mkrCustomer.ToolTipText = ""
                ' The DataRow travels with the marker, so code that receives the marker can reach
                ' the customer row; tooltips stay off.
                mkrCustomer.Tag = ro
                mkrCustomer.ToolTipMode = GMap.NET.WindowsForms.MarkerTooltipMode.Never

                layer.Markers.Add(mkrCustomer)
            End If
        Next

        ' GetRectOfAllMarkers returns a nullable rectangle, so .Value is read only when at least
        ' one marker exists.
        If layer.Markers.Count > 0 Then
            MainMap.SetZoomToFitRect(MainMap.GetRectOfAllMarkers(layer.Id).Value)

        End If
    End Sub

#End Region

End Class
End Namespace
