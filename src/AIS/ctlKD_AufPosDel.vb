' Lists a customer's deleted order positions and shows the deleted size lines of the focused
' position as picture rows. fill runs two queries with the same company, customer and season
' filters: a grouped one feeds the bound KD_AufPosDel table behind vwAufPosDel, and an ungrouped
' one with size detail goes into the private KD_AufPosDel2. Each focus change in vwAufPosDel
' rebuilds BildPos from the matching KD_AufPosDel2 rows, so fill must run before any detail
' appears. The picture column width follows the row height divided by the height/width ratio of
' the first picture.
Imports System.Data.SqlClient

Namespace AIS
Public Class ctlKD_AufPosDel
    ''' <summary>
    ''' Holds one row per size line and is never bound to a grid; only the focus handler reads it.
    ''' </summary>
    Dim KD_AufPosDel2 As New dsKundenstamm.KD_AufPosDelDataTable
    ''' <summary>
    ''' Overwritten by the value fill_BildPos_Image returns; GetRatio measures the first picture
    ''' itself.
    ''' </summary>
    Dim Ratio As Decimal = 1.38364779874214D
    ''' <summary>
    ''' Lets the saved layouts be applied only on the first time the control becomes visible.
    ''' </summary>
    Dim bolFirstLoad As Boolean = True

    Public Sub init()
        ' One menu instance is shared by both grids.
        Dim cms As ContextMenuStrip = (New clsDXGridMenu(True)).Menu
        dgAufPosDel.ContextMenuStrip = cms
        dgBildPos.ContextMenuStrip = cms
    End Sub

    Public Sub ctlKD_AufPosDel_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then
            bolFirstLoad = False
            DxGridLayout.SetLayoutToSplitter(splitKD_AufPosDel)
            DxGridLayout.SetLayoutToGridDX(vwAufPosDel)
            DxGridLayout.SetLayoutToGridDX(vwBildPos)

            ' If the restored splitter position equals 987, it is moved to 360 pixels from the
            ' right edge of the control.
            If splitKD_AufPosDel.SplitterPosition = 987 Then
                splitKD_AufPosDel.SplitterPosition = Me.Width - 360
            End If
        End If
    End Sub

    Public Sub finish()

    End Sub

    Public Sub set_sprache()
        colAKERFDAT.Caption = sprache("Erfasst am")
        colADDELDAT.Caption = sprache("Gelöscht") & " " & sprache("am")
        colADSAI.Caption = sprache("Saison")
        colADAUF.Caption = sprache("Auftrag")
        colAWBEZ.Caption = sprache("Eingangsweg")
        colADPOS.Caption = sprache("Position")
        colMABEZ.Caption = sprache("Marke")
        colPGBEZ.Caption = sprache("Produktgruppe")
        colADART.Caption = sprache("Artikel")
        colADFARBE.Caption = sprache("Farbe")
        colFBBEZ.Caption = sprache("Bezeichnung")
        colADAUFMNG.Caption = sprache("Bestellmenge")
        colADDELMNG.Caption = sprache("Gelöschte") & " " & sprache("Menge")
        colADDELEUR.Caption = sprache("Wert")
        colADWAEKZ.Caption = sprache("Währung")
    End Sub

    Public Sub ChangeColor()
        vwBildPos.Appearance.Empty.BackColor = _Backcolor
    End Sub

    Public Sub fill(KDN As Integer)
        Dim StrSQL As String
        ' Only positions with an order head in one of the three head tables survive the inner
        ' join. Rows are grouped per position, delete date and user, summing ordered quantity,
        ' deleted quantity and value, so one position deleted on two dates shows as two rows. The
        ' currency is always the literal EUR.
        StrSQL = "
select AKERFDAT,AKAEW,rtrim(AWBEZ) as AWBEZ,ADAUFKEY,ADFIR,ADKDN,ADAUF,ADSAI,ADKOL,ADPBR,ADPOS,ADART,ADVAR,ARARTKEY,ARMAR,rtrim(MABEZ) as MABEZ,ARPGR,rtrim(PGBEZ) as PGBEZ,ADFARBE,rtrim(FBBEZ) as FBBEZ,'EUR' as ADWAEKZ,ADDELDAT,ADDELUSR,sum(ADAUFMNG) as ADAUFMNG,sum(ADDELMNG) as ADDELMNG,sum(ADDELEUR) as ADDELEUR 
from AUFPOSDEL 
join (select AKAUFKEY,AKERFDAT,AKAEW from LJAufKopf union all select AKAUFKEY,AKERFDAT,AKAEW from VJAufKopf union all select AKAUFKEY,AKERFDAT,AKAEW from HJAufKopf) as AK on AKAUFKEY=ADAUFKEY 
left join Auftragseingangsweg on AKAEW=AWAEW 
left join Artikel on ARARTKEY=ADARTKEY 
left join Farbe on FBFARBE=ADFARBE 
left join Marke on MAMAR=isnull(ARMAR,ADPBR) 
left join Produktgruppe on PGPGR=ARPGR 
where ADFIR=@FIR and ADKDN=@KDN and ADSAI>=(select min(SASAI) from Saison2 where SASAIKZ='VJ') 
group by AKERFDAT,AKAEW,rtrim(AWBEZ),ADAUFKEY,ADFIR,ADKDN,ADAUF,ADSAI,ADKOL,ADPBR,ADPOS,ADART,ADVAR,ARARTKEY,ARMAR,rtrim(MABEZ),ARPGR,rtrim(PGBEZ),ADFARBE,rtrim(FBBEZ),ADDELDAT,ADDELUSR 
order by ADDELDAT desc,ADAUFKEY 
"
        Dim sdam As New SqlDataAdapter(StrSQL, _sqlcon)
        sdam.SelectCommand.Parameters.Clear()
        sdam.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sdam.SelectCommand.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        DsKundenstamm1.KD_AufPosDel.Clear()
        Try
            sdam.Fill(DsKundenstamm1.KD_AufPosDel)
            ' The SQL is kept in Tag only when the fill succeeded.
            dgAufPosDel.Tag = StrSQL
        Catch ex As Exception
            ' On failure the message is shown and processing goes on with the cleared table.
            MsgBox(ex.Message)
        Finally
            sdam.Dispose()
        End Try
        ' Only the first table's PGBEZ passes through sprache; the picture rows take PGBEZ from
        ' this table, so their captions carry the result too.
        If _SPR <> "DE" Then
            For Each lig As dsKundenstamm.KD_AufPosDelRow In DsKundenstamm1.KD_AufPosDel
                If Not lig.IsPGBEZNull Then lig.PGBEZ = sprache(lig.PGBEZ.Trim)
            Next
        End If

        ' Ungrouped and without the order-head join, so it returns one row per size line,
        ' including lines whose order head is missing.
        StrSQL = "
select ADAUFKEY,ADFIR,ADKDN,ADAUF,ADSAI,ADKOL,ADPBR,ADPOS,ADART,ADVAR,ARARTKEY,ARMAR,rtrim(MABEZ) as MABEZ,ARPGR,rtrim(PGBEZ) as PGBEZ,ADFARBE,rtrim(FBBEZ) as FBBEZ,ADGROTAB,ADGROCUP,ADGROESSE,ADCUP,ADAUFMNG,ADDELMNG,ADDELEUR,'EUR' as ADWAEKZ,ADDELDAT,ADDELUSR 
from AUFPOSDEL 
left join Artikel on ARARTKEY=ADARTKEY 
left join Farbe on FBFARBE=ADFARBE 
left join Marke on MAMAR=isnull(ARMAR,ADPBR) 
left join Produktgruppe on PGPGR=ARPGR 
where ADFIR=@FIR and ADKDN=@KDN and ADSAI>=(select min(SASAI) from Saison2 where SASAIKZ='VJ') 
order by ADAUFKEY 
"
        sdam = New SqlDataAdapter(StrSQL, _sqlcon)
        sdam.SelectCommand.Parameters.Clear()
        sdam.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sdam.SelectCommand.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        KD_AufPosDel2.Clear()
        Try
            sdam.Fill(KD_AufPosDel2)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sdam.Dispose()
        End Try

        DsKundenstamm1.BildPos.Clear()
        ' Called directly to show details for the row focused after reloading; with an empty list
        ' the handle is negative and BildPos stays cleared.
        vwAufPosDel_FocusedRowChanged(dgAufPosDel, Nothing)
        dgAufPosDel.Focus()
    End Sub

    Public Sub dgOffeneAufPos_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgAufPosDel.MouseMove
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = vwAufPosDel.CalcHitInfo(e.Location)
        Dim lig As dsKundenstamm.KD_AufPosDelRow = vwAufPosDel.GetDataRow(hi.RowHandle)
        ' Pointer outside a data cell clears the tooltip.
        If Not hi.InRowCell OrElse lig Is Nothing Then
            C1SuperTooltip1.SetToolTip(vwAufPosDel.GridControl, Nothing)
            Exit Sub
        End If

        Dim Txt As String = Nothing
        ' Only the season and article columns get tooltips; other cells clear it because Txt stays
        ' Nothing.
        If hi.Column.FieldName = colADSAI.FieldName Then
            Txt = getSAIBez(lig.ADSAI)
        ElseIf hi.Column.FieldName = colADART.FieldName Then
            Txt = getArtikelbildKlein(lig.ADSAI, lig.ADPBR, lig.ADART)
        End If
        C1SuperTooltip1.SetToolTip(vwAufPosDel.GridControl, Txt)
    End Sub


    Public Sub vwAufPosDel_FocusedRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vwAufPosDel.FocusedRowChanged
        If vwAufPosDel.FocusedRowHandle < 0 Then Exit Sub
        Dim Lig As dsKundenstamm.KD_AufPosDelRow
        Lig = CType(CType(vwAufPosDel.GetRow(vwAufPosDel.FocusedRowHandle), DataRowView).Row, dsKundenstamm.KD_AufPosDelRow)

        Dim AuftragNr As Integer = Lig.ADAUF
        ' While DataMember is Nothing, GetRatio returns the default, so size events during the
        ' rebuild do not read picture cells.
        dgBildPos.DataMember = Nothing
        DsKundenstamm1.BildPos.Clear()
        Dim Bildpos As String
        ' Builds one picture row for each size line of the focused position. Lines are matched by
        ' ADAUF and ADPOS, then by order key and season.
        For Each Lig2 As DataRow In KD_AufPosDel2.Select(String.Format("ADAUF={0} and ADPOS={1}", Lig.ADAUF, Lig.ADPOS))
            Dim ligsigl As dsKundenstamm.KD_AufPosDelRow = Lig2
            ' Also skips matches from another order key or season that share the same order number
            ' and position.
            If ligsigl.ADAUFKEY <> Lig.ADAUFKEY OrElse ligsigl.ADSAI <> Lig.ADSAI Then Continue For
            Bildpos = ""
            ' The caption is the colour text, two line breaks, then size and cup; the quantity
            ' shown is the deleted quantity of that size line.
            DsKundenstamm1.BildPos.AddBildPosRow(Lig.ADAUF, Lig.ADSAI, Lig.ADPBR, 0, Lig.MABEZ, 1, Lig.ARPGR, Lig.PGBEZ, Lig.ADART, "", Lig.ADFARBE, Lig.FBBEZ & Environment.NewLine & Environment.NewLine & ligsigl.ADGROESSE & " " & ligsigl.ADCUP, 0, ligsigl.ADGROESSE & ligsigl.ADCUP, "", ligsigl.ADDELMNG, 0, 0, 0, 0, "", Nothing, Bildpos)
        Next
        Ratio = fill_BildPos_Image(DsKundenstamm1.BildPos)
        dgBildPos.DataMember = "BildPos"
    End Sub

    Public Sub vwBildPos_CalcRowHeight(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowHeightEventArgs) Handles vwBildPos.CalcRowHeight
        ' Example: a 120-pixel row with ratio 1.5 gives an 80-pixel picture column.
        colIMAGE.Width = CType(e.RowHeight / GetRatio(), Integer)
    End Sub

    Public Sub dgBildPos_SizeChanged(sender As Object, e As EventArgs) Handles dgBildPos.SizeChanged
        colIMAGE.Width = CType(vwBildPos.RowHeight / GetRatio(), Integer)
    End Sub

    Public Function GetRatio() As Decimal
        ' Default returned when nothing is bound, there are no rows, or the picture cannot be
        ' measured.
        GetRatio = 1.38364779874214D
        If dgBildPos.DataMember = Nothing Then Exit Function
        If vwBildPos.RowCount = 0 Then Exit Function
        ' Only the first row's picture is measured; all rows share the resulting width.
        Using ms As New System.IO.MemoryStream(CType(vwBildPos.GetRowCellValue(0, colIMAGE), Byte()))
            Using bmpLogo As Image = Image.FromStream(ms)
                If bmpLogo IsNot Nothing Then
                    ' Example: a picture 300 high and 200 wide gives 1.5.
                    GetRatio = bmpLogo.Height / bmpLogo.Width
                End If
            End Using
        End Using
    End Function
End Class
End Namespace
