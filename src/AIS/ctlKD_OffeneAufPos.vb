' Shows a customer's open order positions in a master grid and, for the focused position, a detail
' grid of its per-size open quantities with article images. The fill method runs two parallel
' queries over the LJ and VJ order tables. One groups sub-positions into summary rows in the typed
' dataset. The other keeps raw per-size rows in a private table. Changing the focused row then
' rebuilds the BildPos table from those per-size rows, and the image column width follows the
' first image's height-to-width ratio. The init method should run before use, and fill must run
' before focusing rows has any detail data to show.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports System.IO

Namespace AIS
Public Class ctlKD_OffeneAufPos


    ''' <summary>
    ''' Per-size rows from the second query in fill, kept out of the bound dataset; the focused-row
    ''' handler filters them by order and position.
    ''' </summary>
    Private OffeneAufPos2 As New dsKundenstamm.OffeneAufposDataTable

    ''' <summary>
    ''' Receives the result of fill_BildPos_Image on every focus change; column sizing reads its
    ''' ratio through GetRatio instead.
    ''' </summary>
    Private Ratio As Decimal = 1.38364779874214D
    ''' <summary>
    ''' Both grids share one context menu instance.
    ''' </summary>
    Public Sub init()
        Dim menu As ContextMenuStrip
        menu = New clsDXGridMenu(True).Menu
        dgOffeneAufPos.ContextMenuStrip = menu
        dgBildPos.ContextMenuStrip = menu
    End Sub

    ''' <summary>
    ''' Ensures saved grid and splitter layouts are applied only on the first time the control
    ''' becomes visible, not on every show.
    ''' </summary>
    Private bolFirstLoad As Boolean = True

    Public Sub ctlKD_Retouren_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If bolFirstLoad Then
                bolFirstLoad = False
                DxGridLayout.SetLayoutToSplitter(splitKD_OffeneAUfPos)
                DxGridLayout.SetLayoutToGridDX(vwOffeneAufPos)
                DxGridLayout.SetLayoutToGridDX(vwBildPos)
                ' If the restored splitter position equals 987, it is recomputed so the right
                ' panel keeps 360 pixels of the current width.
                If splitKD_OffeneAUfPos.SplitterPosition = 987 Then
                    splitKD_OffeneAUfPos.SplitterPosition = Me.Width - 360
                End If

            End If
        End If
    End Sub

    Public Sub finish()

    End Sub


    ''' <summary>
    ''' Column captions are passed through the translation lookup; call again after the language
    ''' changes.
    ''' </summary>
    Public Sub set_sprache()
        colAKBESTDAT.Caption = Spracheinstellungen.sprache("Bestellt am")
        colAP2SAI.Caption = Spracheinstellungen.sprache("Saison")
        colAP2AUF.Caption = Spracheinstellungen.sprache("Auftrag")
        colAP2POS.Caption = Spracheinstellungen.sprache("Position")
        colAP2KDWDATV.Caption = Spracheinstellungen.sprache("Liefern von")
        colAP2KDWDATB.Caption = Spracheinstellungen.sprache("Liefern bis")
        colMABEZ.Caption = Spracheinstellungen.sprache("Marke")
        colPGBEZ.Caption = Spracheinstellungen.sprache("Produktgruppe")
        colAP2ART.Caption = Spracheinstellungen.sprache("Artikel")
        colAP2FARBE.Caption = Spracheinstellungen.sprache("Farbe")
        colFBBEZ.Caption = Spracheinstellungen.sprache("Bezeichnung")
        colAP2AUFMNG.Caption = Spracheinstellungen.sprache("Bestellmenge")
        colAP2RCHMNG.Caption = Spracheinstellungen.sprache("Liefermenge")
        colAP2OFFMNG.Caption = Spracheinstellungen.sprache("Offene Mng")
        colAP2WAE.Caption = Spracheinstellungen.sprache("Preis")
    End Sub


    Public Sub ChangeColor()
        vwBildPos.Appearance.Empty.BackColor = AISUtils._Backcolor
    End Sub


    ''' <summary>
    ''' Both queries share the same filters: company, customer, product groups below _PGR_Werbung,
    ''' and only rows where ordered minus invoiced quantity is positive. AP2POS is cast to an
    ''' integer after dividing by 100, so positions such as 1203 and 1207 both map to 12. The first
    ''' query sums those into one row per article and colour. The second keeps each size separately
    ''' under the same key.
    ''' </summary>
    Public Sub fill(KDN As Integer)
        Dim sqlb As String
        Dim datenadapter As SqlDataAdapter
        'Datenbankabfrage im aufmachenden Adapter speichern.

        sqlb = "
select AKBESTDAT,AKFIR,AP2PBR,MABEZ,AP2SAI,AP2AUF,rtrim(AKKDAUFNR) as AKKDAUFNR,cast(AP2POS/100 as integer) as AP2POS,AP2KDWDATV,AP2KDWDATB,AP2PGR,rtrim(PGBEZ) as PGBEZ,AP2ART,AP2FARBE,rtrim(FBBEZ) as FBBEZ,AKWAEKZ,sum(AP2MNG) as AP2AUFMNG,sum(AP2FAKTMNG) as AP2RCHMNG,sum(ap2mng-ap2faktmng) as AP2OFFMNG,sum(AP2LPREUR) as AP2LPREUR,sum(ap2eur) as AP2EUR,sum(AP2WAE) as AP2WAE 
from LJAUFKOPF 
join LJAUFPOS2 on AP2AUFKEY=AKAUFKEY 
left join Farbe on AP2FARBE=FBFARBE 
left join Artikel on AP2ARTKEY=ARARTKEY 
left join Marke on MAMAR=isnull(ARMAR,AP2PBR) 
left join Produktgruppe on AP2PGR=PGPGR 
where AKFIR=@FIR and AKKDN=@KDN and AP2PGR<@PGR and AP2MNG-AP2FAKTMNG>0 
group by AKBESTDAT,AKFIR,AP2PBR,MABEZ,AP2SAI,AP2AUF,rtrim(AKKDAUFNR),cast(AP2POS/100 as integer),AP2KDWDATV,AP2KDWDATB,AP2PGR,PGBEZ,AP2ART,AP2FARBE,FBBEZ,AKWAEKZ 
union all 
select AKBESTDAT,AKFIR,AP2PBR,MABEZ,AP2SAI,AP2AUF,rtrim(AKKDAUFNR) as AKKDAUFNR,cast(AP2POS/100 as Integer) as AP2POS,AP2KDWDATV,AP2KDWDATB,AP2PGR,rtrim(PGBEZ) as PGBEZ,AP2ART,AP2FARBE,rtrim(FBBEZ) as FBBEZ,AKWAEKZ,sum(AP2MNG) as AP2AUFMNG,sum(AP2FAKTMNG) As AP2RCHMNG,sum(ap2mng-ap2faktmng) as AP2OFFMNG,sum(AP2LPREUR) as AP2LPREUR,sum(ap2eur) as AP2EUR,sum(AP2WAE) as AP2WAE 
from VJAUFKOPF 
join VJAUFPOS2 on AP2AUFKEY=AKAUFKEY 
left join Farbe on AP2FARBE=FBFARBE 
left join Artikel on AP2ARTKEY=ARARTKEY 
left join Marke on MAMAR=isnull(ARMAR,AP2PBR) 
left join Produktgruppe on AP2PGR=PGPGR 
where AKFIR=@FIR and AKKDN=@KDN and AP2PGR<@PGR and AP2MNG-AP2FAKTMNG>0 
group by AKBESTDAT,AP2AUF,AKFIR,AP2PBR,MABEZ,AP2SAI,rtrim(AKKDAUFNR),cast(AP2POS/100 as integer),AP2KDWDATV,AP2KDWDATB,AP2PGR,PGBEZ,AP2ART,AP2FARBE,FBBEZ,AKWAEKZ 
order by AKBESTDAT,AP2AUF,AKFIR,AP2PBR,MABEZ,AP2SAI,rtrim(AKKDAUFNR),cast(AP2POS/100 as integer),AP2KDWDATV,AP2KDWDATB,AP2PGR,PGBEZ,AP2ART,AP2FARBE 
"


        datenadapter = New SqlDataAdapter(sqlb, _sqlcon)
        datenadapter.SelectCommand.Parameters.Clear()
        datenadapter.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        datenadapter.SelectCommand.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        datenadapter.SelectCommand.Parameters.Add(New SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
        ' Cleared before filling so a failed query leaves an empty grid rather than the previous
        ' customer's rows.
        DsKundenstamm.OffeneAufpos.Clear()
        Try
            datenadapter.Fill(DsKundenstamm.OffeneAufpos)
            ' The query text is stored on the grid only after a successful fill.
            dgOffeneAufPos.Tag = sqlb
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            datenadapter.Dispose()
        End Try
        ' For non-German settings each non-null product group name is trimmed and translated in
        ' place; null names stay as they are.
        If _SPR <> "DE" Then
            For Each row As dsKundenstamm.OffeneAufposRow In DsKundenstamm.OffeneAufpos
                If Not row.IsPGBEZNull Then row.PGBEZ = Spracheinstellungen.sprache(row.PGBEZ.Trim)
            Next
        End If
        ' BildPos laden
        sqlb = "
select AP2AUF,cast(AP2POS/100 as integer) as AP2POS,rtrim(AP2GROESSE) as AP2GROESSE,rtrim(AP2CUP) as AP2CUP,ap2mng-ap2faktmng as AP2OFFMNG 
from LJAUFKOPF 
join LJAUFPOS2 on AP2AUFKEY=AKAUFKEY 
where AKFIR=@FIR and AKKDN=@KDN and AP2PGR<@PGR and AP2MNG-AP2FAKTMNG>0 
union all 
select AP2AUF,cast(AP2POS/100 as integer) as AP2POS,rtrim(AP2GROESSE) as AP2GROESSE,rtrim(AP2CUP) as AP2CUP,ap2mng-ap2faktmng as AP2OFFMNG 
from VJAUFKOPF 
join VJAUFPOS2 on AP2AUFKEY=AKAUFKEY 
where AKFIR=@FIR and AKKDN=@KDN and AP2PGR<@PGR and AP2MNG-AP2FAKTMNG>0 
order by AP2AUF,cast(AP2POS/100 as integer) 
"

        datenadapter = New SqlDataAdapter(sqlb, _sqlcon)
        datenadapter.SelectCommand.Parameters.Clear()
        datenadapter.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        datenadapter.SelectCommand.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        datenadapter.SelectCommand.Parameters.Add(New SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
        ' Errors from either query are shown in a message box and do not stop the method, so the
        ' second query runs even if the first failed.
        OffeneAufPos2.Clear()
        Try
            datenadapter.Fill(OffeneAufPos2)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            datenadapter.Dispose()
        End Try
        DsKundenstamm.BildPos.Clear()
        ' Called directly because reloading may not raise FocusedRowChanged; the handler ignores
        ' its event arguments, so passing Nothing is fine.
        vwOffeneAufPos_FocusedRowChanged(dgOffeneAufPos, Nothing)

        dgOffeneAufPos.Focus()
    End Sub

    ''' <summary>
    ''' Sets a tooltip for season cells (season description) and article cells (small article
    ''' image); anywhere else the tooltip is cleared.
    ''' </summary>
    Public Sub dgOffeneAufPos_MouseMove(sender As Object, e As MouseEventArgs) Handles dgOffeneAufPos.MouseMove
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        hi = vwOffeneAufPos.CalcHitInfo(e.Location)
        Dim row As dsKundenstamm.OffeneAufposRow = DirectCast(vwOffeneAufPos.GetDataRow(hi.RowHandle), dsKundenstamm.OffeneAufposRow)
        ' The tooltip is cleared and the method returns early when the pointer is outside a data
        ' cell, so hi.Column is read only for real cells.
        If Not hi.InRowCell OrElse row Is Nothing Then
            C1SuperTooltip1.SetToolTip(vwOffeneAufPos.GridControl, Nothing)
            Return
        End If
        Dim strTooltipp As String = Nothing
        If hi.Column.FieldName = colAP2SAI.FieldName Then
            strTooltipp = getSAIBez(row.AP2SAI)
        ElseIf hi.Column.FieldName = colAP2ART.FieldName Then
            strTooltipp = getArtikelbildKlein(CStr(row.AP2SAI), CStr(row.AP2PBR), row.AP2ART)
        End If
        C1SuperTooltip1.SetToolTip(vwOffeneAufPos.GridControl, strTooltipp)
    End Sub


    Public Sub vwOffeneAufPos_FocusedRowChanged(sender As Object, e As EventArgs) Handles vwOffeneAufPos.FocusedRowChanged
        ' Negative handles, such as group rows or no focus, leave the detail grid unchanged.
        If vwOffeneAufPos.FocusedRowHandle < 0 Then Return

        Dim row As dsKundenstamm.OffeneAufposRow = DirectCast((DirectCast(vwOffeneAufPos.GetRow(vwOffeneAufPos.FocusedRowHandle), DataRowView)).Row, dsKundenstamm.OffeneAufposRow)
        Dim AP2AUF As Integer = CInt(row.AP2AUF)
        ' Unbinding during the rebuild makes GetRatio return its default, so row height events
        ' fired meanwhile do not read the half-filled table.
        dgBildPos.DataMember = Nothing
        DsKundenstamm.BildPos.Clear()
        Dim path As String
        ' Selects the per-size rows matching the focused summary row's order number and integer
        ' position, for example AP2AUF=5001 and AP2POS=12.
        Dim rows() As DataRow = OffeneAufPos2.Select(String.Format("AP2AUF={0} and AP2POS={1}", row.AP2AUF, row.AP2POS))
        For Each row2 As dsKundenstamm.OffeneAufposRow In rows
            path = ""
            ' Article, colour and brand data come from the focused summary row, while size, cup
            ' and open quantity come from each per-size row. The size and cup are appended below
            ' the colour name for display.
            DsKundenstamm.BildPos.AddBildPosRow(row.AP2AUF, row.AP2SAI, row.AP2PBR, 0, row.MABEZ, 1, row.AP2PGR, row.PGBEZ, row.AP2ART, "", row.AP2FARBE,
                                          row.FBBEZ & Environment.NewLine & Environment.NewLine & row2.AP2GROESSE & " " & row2.AP2CUP, 0, row2.AP2GROESSE & row2.AP2CUP, "", row2.AP2OFFMNG,
                                          0, 0, 0, 0, "", Nothing, path)
        Next
        Ratio = fill_BildPos_Image(DsKundenstamm.BildPos)
        ' Rebinding after the table is complete makes the grid show all new rows at once.
        dgBildPos.DataMember = "BildPos"

    End Sub


    ''' <summary>
    ''' The image column width follows row height divided by the image ratio. For example, a
    ''' 150-pixel row with ratio 1.5 gives a 100-pixel column.
    ''' </summary>
    Public Sub vwBildPos_CalcRowHeight(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowHeightEventArgs) Handles vwBildPos.CalcRowHeight
        colIMAGE.Width = Convert.ToInt32(e.RowHeight / GetRatio())
    End Sub

    Public Sub dgBildPos_SizeChanged(sender As Object, e As EventArgs) Handles dgBildPos.SizeChanged
        colIMAGE.Width = Convert.ToInt32(vwBildPos.RowHeight / GetRatio())
    End Sub

    ''' <summary>
    ''' Returns height divided by width of the first detail row's image, or the built-in default
    ''' when the grid is unbound or empty. A 300×200 image yields 1.5; VB's / operator divides in
    ''' floating point, so no integer truncation occurs.
    ''' </summary>
    Public Function GetRatio() As Decimal
        Dim fileBildRatio As Decimal = 1.38364779874214D
        If dgBildPos.DataMember = Nothing Then Return fileBildRatio
        If vwBildPos.RowCount = 0 Then Return fileBildRatio
        ' The first row's image cell is assumed to hold a byte array; the stream and image are
        ' disposed after the ratio is read.
        Using ms As New MemoryStream(DirectCast(vwBildPos.GetRowCellValue(0, colIMAGE), Byte()))
            Using img As Image = Image.FromStream(ms)
                If img IsNot Nothing Then
                    fileBildRatio = CType(img.Height / img.Width, Decimal)
                End If
            End Using
        End Using
        Return fileBildRatio
    End Function

End Class
End Namespace
