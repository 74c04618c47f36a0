' Shows one customer's invoices in two grids: invoice headers on top and the positions of the
' focused invoice below. fill loads headers and positions from three table families with the same
' structure (LJ, VJ and HJ prefixes) into DsKundenstamm. It then writes each invoice's distinct
' brands, orders, customer order numbers and articles onto its header row as comma-separated text.
' Focusing a header copies that invoice's positions into the BildPos table, and the image column's
' width follows row height divided by the first image's height-to-width ratio. Hovering some cells
' builds HTML tooltips from extra queries, and double-click, the row button or the context menu
' opens the invoice PDF.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns

Namespace AIS
''' <summary>
''' Works with members from outside this class: _sqlcon, _FIR, _PGR_Werbung, sprache, dicMAR,
''' getSaiKZ, getSAIBez, get_aisInvoice, fill_BildPos_Image and DxGridLayout. Call fill before focus
''' changes can show any positions.
''' </summary>
Public Class ctlKD_Rechnung

    Dim Menge As Integer
    Dim Menge2 As Integer
    Dim Menge3 As Integer

    Dim Wert As Decimal
    Dim Wert2 As Decimal
    Dim Wert3 As Decimal
    Dim Wert4 As Decimal

    ''' <summary>
    ''' Default height-to-width ratio of the position images. It is overwritten with the return
    ''' value of fill_BildPos_Image each time the position grid is rebuilt. The column-width code
    ''' reads GetRatio, which starts from the same default value.
    ''' </summary>
    Dim Ratio As Decimal = 1.38364779874214D

    ''' <summary>
    ''' Makes sure saved layouts are restored only the first time the control becomes visible.
    ''' </summary>
    Private bolFirstLoad As Boolean = True

    ''' <summary>
    ''' Takes the standard grid menu from clsDXGridMenu and puts an invoice entry and a separator at
    ''' the top. Both grids share this one menu instance. show_InvoicePDF reads the focus of
    ''' vwRechKopf, so the entry opens the focused header's invoice no matter which grid was
    ''' right-clicked.
    ''' </summary>
    Public Sub init()
        Dim maMenu As ContextMenuStrip = (New clsDXGridMenu(False)).Menu
        maMenu.Items.Insert(0, New ToolStripMenuItem(sprache("Rechnung") & " " & sprache("anzeigen"), My.Resources.Euro, AddressOf show_InvoicePDF))
        maMenu.Items.Insert(1, New ToolStripSeparator)

        dgRechKopf.ContextMenuStrip = maMenu
        dgBildPos.ContextMenuStrip = maMenu
    End Sub

    Public Sub ctlKD_Rechnung_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged is raised on hiding as well as showing. Returning while hidden keeps the
        ' first-load work for an actual show.
        If Not Me.Visible Then Return
        If bolFirstLoad Then
            bolFirstLoad = False

            ' Restores the saved splitter position and both grid view layouts before the splitter
            ' check below, so the check sees the restored value.
            DxGridLayout.SetLayoutToSplitter(splitKD_Rechnung)

            DxGridLayout.SetLayoutToGridDX(vwRechKopf)
            DxGridLayout.SetLayoutToGridDX(vwBildPos)

            ' If the restored position is exactly 987, the splitter is placed 360 pixels left of
            ' the control's right edge instead. For example, a width of 1500 gives 1140.
            If splitKD_Rechnung.SplitterPosition = 987 Then
                splitKD_Rechnung.SplitterPosition = Me.Width - 360
            End If
        End If
    End Sub

    Public Sub finish()

    End Sub

    ''' <summary>
    ''' Sets column captions through the sprache translation lookup. Call it again after the
    ''' language changes so the captions follow.
    ''' </summary>
    Public Sub set_sprache()
        colRKRCHDAT.Caption = sprache("Datum")
        colRKMARKE.Caption = sprache("Marke")
        colRKSAI.Caption = sprache("Saison")
        colRKRCH.Caption = sprache("Rechnung")
        colAWBEZ.Caption = sprache("Eingangsweg")
        colRKAUF.Caption = sprache("Auftrag")
        colRKKDAUFNR.Caption = sprache("KD Auftrag Nr")
        colRKMNG.Caption = sprache("Menge")
        colRKWAE.Caption = sprache("Wert")
        colRKWAEKZ.Caption = sprache("Wae")
    End Sub

    ''' <summary>
    ''' Gives the empty area of the position grid the shared _Backcolor.
    ''' </summary>
    Public Sub ChangeColor()
        vwBildPos.Appearance.Empty.BackColor = _Backcolor

    End Sub

    ''' <summary>
    ''' Runs two queries, one for headers and one for positions, each a union over the LJ, VJ and HJ
    ''' tables for the given customer number and company _FIR. A failed query shows its message in a
    ''' box and leaves that table empty, and the method carries on. The second half turns position
    ''' data into text columns on the header rows.
    ''' </summary>
    Public Sub fill(ByVal KDN As Integer)
        Dim cmd_str, error_str As String
        Dim sqlcmd As SqlClient.SqlCommand
        Dim datenadapter As SqlClient.SqlDataAdapter

        ' Per invoice, position quantities are split by product group. For example, with @PGR =
        ' 100, a position of group 120 with quantity 3 adds to RKMNG950, and one of group 80 with
        ' quantity 5 adds to RKMNG. RKSAI is the lowest season among the invoice's positions.
        cmd_str = vbNewLine + "select RKRCHKEY,RKKDN,RKRCHDAT,RKPBR,rtrim(PBBEZ) as PBBEZ,RKRCH,RKRCHART,RKAEW,rtrim(AWBEZ) as AWBEZ,RKWAEKZ,min(RPSAI) as RKSAI,sum(case when RPPGR>=@PGR then RPMNG else 0 end) as RKMNG950,sum(case when RPPGR<@PGR then RPMNG else 0 end) as RKMNG,sum(RPEUR) as RKEUR,sum(RPWAE) as RKWAE " + vbNewLine
        cmd_str = cmd_str + "from LJRechKopf " + vbNewLine
        cmd_str = cmd_str + "join LJRechPos on RKRCHKEY=RPRCHKEY " + vbNewLine
        cmd_str = cmd_str + "left join Produktbereich on RKPBR=PBPBR " + vbNewLine
        cmd_str = cmd_str + "left join Auftragseingangsweg on RKAEW=AWAEW " + vbNewLine
        cmd_str = cmd_str + "where RKFIR=@FIR and RKKDN=@KDN " + vbNewLine
        ' The group by repeats the rtrim expressions exactly as they appear in the select list,
        ' which SQL Server needs for grouped non-aggregate columns.
        cmd_str = cmd_str + "group by RKRCHKEY,RKKDN,RKRCHDAT,RKPBR,rtrim(PBBEZ),RKRCH,RKRCHART,RKAEW,rtrim(AWBEZ),RKWAEKZ " + vbNewLine
        cmd_str = cmd_str + "union all " + vbNewLine
        cmd_str = cmd_str + "select RKRCHKEY,RKKDN,RKRCHDAT,RKPBR,rtrim(PBBEZ) as PBBEZ,RKRCH,RKRCHART,RKAEW,rtrim(AWBEZ) as AWBEZ,RKWAEKZ,min(RPSAI) as RKSAI,sum(case when RPPGR>=@PGR then RPMNG else 0 end) as RKMNG950,sum(case when RPPGR<@PGR then RPMNG else 0 end) as RKMNG,sum(RPEUR) as RKEUR,sum(RPWAE) as RKWAE " + vbNewLine
        cmd_str = cmd_str + "from VJRechKopf " + vbNewLine
        cmd_str = cmd_str + "join VJRechPos on RKRCHKEY=RPRCHKEY " + vbNewLine
        cmd_str = cmd_str + "left join Produktbereich on RKPBR=PBPBR " + vbNewLine
        cmd_str = cmd_str + "left join Auftragseingangsweg on RKAEW=AWAEW " + vbNewLine
        cmd_str = cmd_str + "where RKFIR=@FIR and RKKDN=@KDN " + vbNewLine
        cmd_str = cmd_str + "group by RKRCHKEY,RKKDN,RKRCHDAT,RKPBR,rtrim(PBBEZ),RKRCH,RKRCHART,RKAEW,rtrim(AWBEZ),RKWAEKZ " + vbNewLine
        cmd_str = cmd_str + "union all " + vbNewLine
        cmd_str = cmd_str + "select RKRCHKEY,RKKDN,RKRCHDAT,RKPBR,rtrim(PBBEZ) as PBBEZ,RKRCH,RKRCHART,RKAEW,rtrim(AWBEZ) as AWBEZ,RKWAEKZ,min(RPSAI) as RKSAI,sum(case when RPPGR>=@PGR then RPMNG else 0 end) as RKMNG950,sum(case when RPPGR<@PGR then RPMNG else 0 end) as RKMNG,sum(RPEUR) as RKEUR,sum(RPWAE) as RKWAE " + vbNewLine
        cmd_str = cmd_str + "from HJRechKopf " + vbNewLine
        cmd_str = cmd_str + "join HJRechPos on RKRCHKEY=RPRCHKEY " + vbNewLine
        cmd_str = cmd_str + "left join Produktbereich on RKPBR=PBPBR " + vbNewLine
        cmd_str = cmd_str + "left join Auftragseingangsweg on RKAEW=AWAEW " + vbNewLine
        cmd_str = cmd_str + "where RKFIR=@FIR and RKKDN=@KDN " + vbNewLine
        cmd_str = cmd_str + "group by RKRCHKEY,RKKDN,RKRCHDAT,RKPBR,rtrim(PBBEZ),RKRCH,RKRCHART,RKAEW,rtrim(AWBEZ),RKWAEKZ " + vbNewLine
        ' This order by applies to the whole union: newest invoice date first, and invoice key to
        ' break ties.
        cmd_str = cmd_str + "order by RKRCHDAT desc,RKRCHKEY " + vbNewLine

        datenadapter = New SqlClient.SqlDataAdapter(cmd_str, _sqlcon)
        datenadapter.SelectCommand.Parameters.Clear()
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung

        ' Clearing first keeps a new customer's rows from being added to the previous customer's
        ' rows.
        DsKundenstamm.Rechkopf.Clear()
        Try
            datenadapter.Fill(DsKundenstamm.Rechkopf)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            datenadapter.Dispose()
        End Try

        ' The division by 100 and the cast fold sub-positions into their main position. For
        ' example, RPPOS 1203 and 1207 both become 12, and their quantities and values are summed.
        ' A missing article brand becomes 2 through isnull, so ARMAR is never null when it is
        ' looked up in dicMAR below.
        cmd_str = vbNewLine + "select RPRCHKEY,RPSAI,RPPBR,cast(RPPOS/100 as integer) as RPPOS,RPPGR,PGBEZ,isnull(ARMAR,2) as ARMAR,RPART,ARBEZ,RPFARBE,FBBEZ,RPAUF,rtrim(AKKDAUFNR) as AKKDAUFNR,cast(RPAUFPOS/100 as integer) as RPAUFPOS,sum(RPMNG) as RPMNG,sum(RPEUR) as RPEUR,sum(RPWAE) as RPWAE " + vbNewLine
        cmd_str = cmd_str + "from LJRechPos " + vbNewLine
        cmd_str = cmd_str + "left join LJRechKopf on RKRCHKEY=RPRCHKEY " + vbNewLine
        cmd_str = cmd_str + "left join LJAufKopf on AKFIR=RPFIR and AKAUF=RPAUF " + vbNewLine
        cmd_str = cmd_str + "left join Artikel on RPARTKEY=ARARTKEY " + vbNewLine
        cmd_str = cmd_str + "left join Farbe on RPFARBE=FBFARBE " + vbNewLine
        cmd_str = cmd_str + "left join Produktgruppe on RPPGR=PGPGR " + vbNewLine
        cmd_str = cmd_str + "where RPFIR=@FIR and RKKDN=@KDN " + vbNewLine
        cmd_str = cmd_str + "group by RPRCHKEY,RPSAI,RPPBR,cast(RPPOS/100 as integer),RPPGR,PGBEZ,isnull(ARMAR,2),RPART,ARBEZ,RPFARBE,FBBEZ,RPAUF,rtrim(AKKDAUFNR),cast(RPAUFPOS/100 as integer)  " + vbNewLine
        cmd_str = cmd_str + "union all" + vbNewLine
        cmd_str = cmd_str + "select RPRCHKEY,RPSAI,RPPBR,cast(RPPOS/100 as integer) as RPPOS,RPPGR,PGBEZ,isnull(ARMAR,2) as ARMAR,RPART,ARBEZ,RPFARBE,FBBEZ,RPAUF,rtrim(AKKDAUFNR) as AKKDAUFNR,cast(RPAUFPOS/100 as integer) as RPAUFPOS,sum(RPMNG) as RPMNG,sum(RPEUR) as RPEUR,sum(RPWAE) as RPWAE " + vbNewLine
        cmd_str = cmd_str + "from VJRechPos " + vbNewLine
        cmd_str = cmd_str + "left join VJRechKopf on RKRCHKEY=RPRCHKEY " + vbNewLine
        cmd_str = cmd_str + "left join VJAufKopf on AKFIR=RPFIR and AKAUF=RPAUF " + vbNewLine
        cmd_str = cmd_str + "left join Artikel on RPARTKEY=ARARTKEY " + vbNewLine
        cmd_str = cmd_str + "left join Farbe on RPFARBE=FBFARBE " + vbNewLine
        cmd_str = cmd_str + "left join Produktgruppe on RPPGR=PGPGR " + vbNewLine
        cmd_str = cmd_str + "where RPFIR=@FIR and RKKDN=@KDN " + vbNewLine
        cmd_str = cmd_str + "group by RPRCHKEY,RPSAI,RPPBR,cast(RPPOS/100 as integer),RPPGR,PGBEZ,isnull(ARMAR,2),RPART,ARBEZ,RPFARBE,FBBEZ,RPAUF,rtrim(AKKDAUFNR),cast(RPAUFPOS/100 as integer)  " + vbNewLine
        cmd_str = cmd_str + "union all" + vbNewLine
        cmd_str = cmd_str + "select RPRCHKEY,RPSAI,RPPBR,cast(RPPOS/100 as integer) as RPPOS,RPPGR,PGBEZ,isnull(ARMAR,2) as ARMAR,RPART,ARBEZ,RPFARBE,FBBEZ,RPAUF,rtrim(AKKDAUFNR) as AKKDAUFNR,cast(RPAUFPOS/100 as integer) as RPAUFPOS,sum(RPMNG) as RPMNG,sum(RPEUR) as RPEUR,sum(RPWAE) as RPWAE " + vbNewLine
        cmd_str = cmd_str + "from HJRechPos " + vbNewLine
        cmd_str = cmd_str + "left join HJRechKopf on RKRCHKEY=RPRCHKEY " + vbNewLine
        cmd_str = cmd_str + "left join HJAufKopf on AKFIR=RPFIR and AKAUF=RPAUF " + vbNewLine
        cmd_str = cmd_str + "left join Artikel on RPARTKEY=ARARTKEY " + vbNewLine
        cmd_str = cmd_str + "left join Farbe on RPFARBE=FBFARBE " + vbNewLine
        cmd_str = cmd_str + "left join Produktgruppe on RPPGR=PGPGR " + vbNewLine
        cmd_str = cmd_str + "where RPFIR=@FIR and RKKDN=@KDN " + vbNewLine
        cmd_str = cmd_str + "group by RPRCHKEY,RPSAI,RPPBR,cast(RPPOS/100 as integer),RPPGR,PGBEZ,isnull(ARMAR,2),RPART,ARBEZ,RPFARBE,FBBEZ,RPAUF,rtrim(AKKDAUFNR),cast(RPAUFPOS/100 as integer)  " + vbNewLine
        ' Sorted by invoice and position, so each invoice's positions come out in position order
        ' when they are filtered later.
        cmd_str = cmd_str + "order by RPRCHKEY,RPPOS,RPART,RPFARBE " + vbNewLine


        datenadapter = New SqlClient.SqlDataAdapter(cmd_str, _sqlcon)
        datenadapter.SelectCommand.Parameters.Clear()
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung

        ' Cleared for the same reason as Rechkopf above, before a new customer's positions are
        ' loaded.
        DsKundenstamm.Rechpos.Clear()
        Try
            datenadapter.Fill(DsKundenstamm.Rechpos)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            datenadapter.Dispose()
        End Try

        ' Each dictionary maps an invoice key to a list of distinct values, each value followed by
        ' a comma.
        Dim dicMARKE As New Collections.Generic.Dictionary(Of Integer, String)
        Dim dicAUF As New Collections.Generic.Dictionary(Of Integer, String)
        Dim dicKDAUFNR As New Collections.Generic.Dictionary(Of Integer, String)
        Dim dicART As New Collections.Generic.Dictionary(Of Integer, String)

        ' Sorting by invoice key and then article makes the article lists come out in ascending
        ' article order.
        For Each drPos As dsKundenstamm.RechposRow In DsKundenstamm.Rechpos.Select("", "RPRCHKEY,RPART")
            ' All four dictionaries get the same keys here, so a key found in one exists in the
            ' others.
            If Not dicMARKE.ContainsKey(drPos.RPRCHKEY) Then dicMARKE.Add(drPos.RPRCHKEY, "")
            If Not dicAUF.ContainsKey(drPos.RPRCHKEY) Then dicAUF.Add(drPos.RPRCHKEY, "")
            If Not dicKDAUFNR.ContainsKey(drPos.RPRCHKEY) Then dicKDAUFNR.Add(drPos.RPRCHKEY, "")
            If Not dicART.ContainsKey(drPos.RPRCHKEY) Then dicART.Add(drPos.RPRCHKEY, "")

            ' Adding a comma in front of the list and searching for ",value," matches whole
            ' entries only. For example, for list "3,12," the value 1 checks ",1," against
            ' ",3,12," and is added, while 12 matches and is skipped.
            If Not ("," + dicMARKE(drPos.RPRCHKEY)).Contains("," + dicMAR(drPos.ARMAR) + ",") Then dicMARKE(drPos.RPRCHKEY) += dicMAR(drPos.ARMAR) + ","

            ' Order numbers of 0 or less are left out of the order list.
            If (drPos.RPAUF > 0) Then
                If Not ("," + dicAUF(drPos.RPRCHKEY)).Contains("," + drPos.RPAUF.ToString + ",") Then dicAUF(drPos.RPRCHKEY) += drPos.RPAUF.ToString + ","
            End If


            ' Null and empty customer order numbers are both skipped.
            If Not drPos.IsAKKDAUFNRNull Then
                If drPos.AKKDAUFNR <> "" AndAlso Not ("," + dicKDAUFNR(drPos.RPRCHKEY)).Contains("," + drPos.AKKDAUFNR.ToString + ",") Then dicKDAUFNR(drPos.RPRCHKEY) += drPos.AKKDAUFNR.ToString + ","
            End If

            If Not ("," + dicART(drPos.RPRCHKEY)).Contains("," + drPos.RPART.ToString + ",") Then dicART(drPos.RPRCHKEY) += drPos.RPART.ToString + ","

        Next

        ' BeginDataUpdate and EndDataUpdate keep the grid from refreshing while every header row
        ' is updated.
        vwRechKopf.BeginDataUpdate()
        For Each dr As dsKundenstamm.RechkopfRow In DsKundenstamm.Rechkopf
            ' The trailing comma is removed before the text is stored, so "3,12," becomes "3,12".
            ' Headers with no positions keep their columns unchanged.
            If dicMARKE.ContainsKey(dr.RKRCHKEY) Then
                If dicMARKE(dr.RKRCHKEY).EndsWith(",") Then dicMARKE(dr.RKRCHKEY) = Microsoft.VisualBasic.Left(dicMARKE(dr.RKRCHKEY), dicMARKE(dr.RKRCHKEY).Length - 1)
                dr.RKMARKE = dicMARKE(dr.RKRCHKEY)
            End If

            ' dicMARKE and dicAUF hold the same keys, so this check also covers the dicAUF lookup.
            If dicMARKE.ContainsKey(dr.RKRCHKEY) Then
                If dicAUF(dr.RKRCHKEY).EndsWith(",") Then dicAUF(dr.RKRCHKEY) = Microsoft.VisualBasic.Left(dicAUF(dr.RKRCHKEY), dicAUF(dr.RKRCHKEY).Length - 1)
                dr.RKAUF = dicAUF(dr.RKRCHKEY)
            End If

            If dicKDAUFNR.ContainsKey(dr.RKRCHKEY) Then
                If dicKDAUFNR(dr.RKRCHKEY).EndsWith(",") Then dicKDAUFNR(dr.RKRCHKEY) = Microsoft.VisualBasic.Left(dicKDAUFNR(dr.RKRCHKEY), dicKDAUFNR(dr.RKRCHKEY).Length - 1)
                dr.RKKDAUFNR = dicKDAUFNR(dr.RKRCHKEY)
            End If

            If dicART.ContainsKey(dr.RKRCHKEY) Then
                If dicART(dr.RKRCHKEY).EndsWith(",") Then dicART(dr.RKRCHKEY) = Microsoft.VisualBasic.Left(dicART(dr.RKRCHKEY), dicART(dr.RKRCHKEY).Length - 1)
                dr.RKART = dicART(dr.RKRCHKEY)
            End If

        Next
        vwRechKopf.EndDataUpdate()

        ' Calling the focus handler directly rebuilds the position grid for the row focused after
        ' the reload, even if the focused row handle did not change.
        DsKundenstamm.BildPos.Clear()
        vwRechKopf_FocusedRowChanged(dgRechKopf, Nothing)
        dgRechKopf.Focus()
    End Sub

    ''' <summary>
    ''' Hit-tests the mouse position. Outside a data cell the tooltip is cleared. Only the order
    ''' column and the season column get tooltip text, and any other column sets Nothing, which
    ''' clears the tooltip.
    ''' </summary>
    Public Sub dgRechKopf_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgRechKopf.MouseMove
        Dim hitInfo As GridHitInfo = vwRechKopf.CalcHitInfo(e.Location)
        Dim dr As dsKundenstamm.RechkopfRow = CType(vwRechKopf.GetDataRow(hitInfo.RowHandle), DataRow)

        If (Not hitInfo.InRowCell) OrElse (dr Is Nothing) Then
            C1SuperTooltip1.SetToolTip(vwRechKopf.GridControl, Nothing)
        Else
            Dim stsText As String = Nothing

            If hitInfo.Column.FieldName = colRKAUF.FieldName Then
                ' Val reads only the leading number of the order list, so "4711,4712" gives 4711,
                ' and the tooltip shows only the first order.
                stsText = getTooltippAUFTRAG(Val(dr.RKAUF), dr.RKSAI)
            ElseIf hitInfo.Column.FieldName = colRKSAI.FieldName Then
                stsText = getSAIBez(dr.RKSAI)
            End If
            C1SuperTooltip1.SetToolTip(vwRechKopf.GridControl, stsText)
        End If
    End Sub

    ''' <summary>
    ''' The tooltip is cleared first and set again only when the quantity column produces non-empty
    ''' text.
    ''' </summary>
    Public Sub dgBildPos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgBildPos.MouseMove
        Dim hitInfo As GridHitInfo = vwBildPos.CalcHitInfo(e.Location)
        Dim dr As dsKundenstamm.BildPosRow = CType(vwBildPos.GetDataRow(hitInfo.RowHandle), DataRow)

        If (Not hitInfo.InRowCell) OrElse (dr Is Nothing) Then
            C1SuperTooltip1.SetToolTip(vwBildPos.GridControl, Nothing)
        Else
            C1SuperTooltip1.SetToolTip(vwBildPos.GridControl, Nothing)

            Dim Popup As String = ""
            If hitInfo.Column.FieldName = colMNG.FieldName Then
                Popup = getTooltippPOSMNG(dr.BPKEY, Convert.ToInt32(dr.POS), dr.SAI, dr.WAEKZ)
            End If

            If Not Popup = "" Then
                C1SuperTooltip1.SetToolTip(vwBildPos.GridControl, Popup)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Builds an HTML table of size, quantity and value for one invoice position from the season's
    ''' RechPos2 table. It adds a header row when at least one row was read and a total row when at
    ''' least two were read, since a total of a single row would only repeat it.
    ''' </summary>
    Public Function getTooltippPOSMNG(ByVal BPKEY As String, ByVal POS As Integer, ByVal SAI As Integer, ByVal WAEKZ As String)
        Dim sqlcmd2 As SqlClient.SqlCommand
        Dim sqldatareader2 As SqlClient.SqlDataReader
        Dim cmd2_str As String
        Dim Zaehler As Integer = 0
        Dim Summe3 As Integer = 0
        Dim Summe4 As Decimal = 0

        ' Shows the euro sign in place of the EUR code in every value cell.
        If WAEKZ = "EUR" Then WAEKZ = "€"

        ' A table name cannot be a SQL parameter, so the season prefix from getSaiKZ is placed in
        ' the text. The position is truncated by /100 here too, so main position 12 matches rows
        ' 1203 and 1207.
        cmd2_str = String.Format(vbNewLine + "select RP2GROCUP,RP2MNG,RP2WAE " + vbNewLine +
        "from {0}RechPos2 " + vbNewLine +
        "where RP2RCHKEY=@RP2RCHKEY and cast(RP2POS/100 as integer)=@RP2POS " + vbNewLine +
        "order by RP2GROCUP" + vbNewLine,
        getSaiKZ(SAI)
        )

        sqlcmd2 = New SqlClient.SqlCommand(cmd2_str, _sqlcon)
        sqlcmd2.Parameters.Clear()
        sqlcmd2.Parameters.Add(New SqlClient.SqlParameter("@RP2RCHKEY", SqlDbType.Char)).Value = BPKEY
        sqlcmd2.Parameters.Add(New SqlClient.SqlParameter("@RP2POS", SqlDbType.Int)).Value = POS
        ' An error while opening the reader is not caught here and goes up to the caller. Errors
        ' raised while reading are added to the tooltip text.
        sqldatareader2 = sqlcmd2.ExecuteReader()
        Dim stsText As String = ""
        Try
            While sqldatareader2.Read()
                stsText += "<tr>" +
                "<td style='text-align:left;'><font size='5'><b>" + sqldatareader2.GetString(sqldatareader2.GetOrdinal("RP2GROCUP")) + "</b></td>" +
                "<td style='text-align:right;'><font size='5'>" + sqldatareader2.GetValue(sqldatareader2.GetOrdinal("RP2MNG")).ToString + "&nbsp;&nbsp;</td>" +
                "<td style='text-align:right;'><font size='5'>" + sqldatareader2.GetDecimal(sqldatareader2.GetOrdinal("RP2WAE")).ToString + "&nbsp;" + WAEKZ + "&nbsp;</td>" +
                "</tr>"

                ' Running totals for the total row, which is added only when at least two rows
                ' were read.
                Summe3 += sqldatareader2.GetInt32(sqldatareader2.GetOrdinal("RP2MNG"))
                Summe4 += sqldatareader2.GetDecimal(sqldatareader2.GetOrdinal("RP2WAE"))
                Zaehler += 1
            End While
        Catch ex As Exception
            stsText += Environment.NewLine + sprache("Fehler") + Environment.NewLine + ex.Message
        Finally
            sqldatareader2.Close()
            sqldatareader2.Dispose()
            sqlcmd2.Dispose()
        End Try

        If Zaehler >= 1 Then
            stsText = "<table style='border-collapse:collapse;padding:2px;'>" +
            "<tr style='font-weight:bold;border-bottom:solid 1px;'><td><font size='5'>" + sprache("Größe") + "&nbsp;</td><td><font size='5'>&nbsp;&nbsp;" + sprache("Menge") + "&nbsp;</td><td><font size='5'>&nbsp;&nbsp;&nbsp;&nbsp;" + sprache("Wert") + "</td></tr>" +
            stsText
        End If

        If Zaehler >= 2 Then
            stsText = stsText +
            "<tr style='font-weight:bold;border-top:solid 1px;'><td colspan='1'><font size='5'>Summe &nbsp;</td>" +
            "<td style='text-align:right;'><font size='5'>" + Summe3.ToString + "&nbsp;&nbsp;</td>" +
            "<td style='text-align:right;'><font size='5'>" + Summe4.ToString + "&nbsp;" + WAEKZ + "&nbsp;</td></tr>"

        End If
        ' The table is always closed, so even with no rows the result is the closing tag and not
        ' an empty string.
        stsText = stsText +
                "</table>"

        Dim Text1 As String = ""
        Return Text1 + stsText
    End Function

    ''' <summary>
    ''' Double-clicking a header row opens the focused invoice's PDF, the same as the row button and
    ''' the menu entry.
    ''' </summary>
    Public Sub dgRechKopf_DoubleClick(sender As Object, e As System.EventArgs) Handles dgRechKopf.DoubleClick
        show_InvoicePDF()
    End Sub

    Public Sub vwRechKopf_Datarow_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        show_InvoicePDF()
    End Sub

    ''' <summary>
    ''' A negative focused handle means no data row is focused, so nothing happens. Otherwise the
    ''' focused header's customer, invoice type, number and date are passed to get_aisInvoice along
    ''' with the Invoice folder under _PfadTransfer.
    ''' </summary>
    Public Sub show_InvoicePDF()
        If vwRechKopf.FocusedRowHandle < 0 Then Return
        Dim DR As dsKundenstamm.RechkopfRow = CType(CType(vwRechKopf.GetRow(vwRechKopf.FocusedRowHandle), DataRowView).Row, dsKundenstamm.RechkopfRow)

        ' Invoices dated before the first archive year only get an information message, and no PDF
        ' is requested.
        If DR.RKRCHDAT.Year < 2016 Then
            MsgBox("Das Rechnungsarchiv enthält erst Belege ab 2016", MsgBoxStyle.Information, sprache("Hinweis"))
        Else
            get_aisInvoice(DR.RKKDN, DR.RKRCHART, CInt(DR.RKRCH), DR.RKRCHDAT, _PfadTransfer + "Invoice", "")
        End If
    End Sub

    ''' <summary>
    ''' Keeps the row button's SVG image as tall as the grid row, with a minimum of 10 pixels.
    ''' </summary>
    Public Sub vwRechKopf_Layout(sender As Object, e As EventArgs) Handles vwRechKopf.Layout
        Dim tRowHeight As Integer = vwRechKopf.RowHeight
        If (tRowHeight < 10) Then tRowHeight = 10
        RepositoryItemButtonEdit1.Buttons(0).ImageOptions.SvgImageSize = New Size(tRowHeight, tRowHeight)
    End Sub

    ''' <summary>
    ''' Builds an HTML table of an order's main positions from the season's AufPos and AufKopf
    ''' tables. Columns are position, season, article, product group, color, quantity, value and
    ''' currency. A title line names the order and its order date, and the date is Today when no row
    ''' was read.
    ''' </summary>
    Public Function getTooltippAUFTRAG(ByVal RKAUF As String, ByVal SAI As Integer)
        Dim sqlcmd1 As SqlClient.SqlCommand
        Dim sqldatareader1 As SqlClient.SqlDataReader
        Dim cmd1_str As String
        Dim Zaehler As Integer = 0
        Dim Summe1 As Integer = 0
        Dim Summe2 As Decimal = 0
        Dim WAEKZ As String = ""
        Dim AKBESTDAT As Date = Today
        ' Both table prefixes come from the same season. Quantities and values are summed per main
        ' position, with the same /100 truncation used in fill.
        cmd1_str = String.Format(vbNewLine + "select APAUF,cast(APPOS/100 as integer) as APPOS,AKBESTDAT,APSAI,APART,rtrim(PGBEZ) as PGBEZ,ltrim(str(APFARBE))+' - '+rtrim(FBBEZ) as FBBEZ,sum(APMNG) as APMNG,sum(APWAE) as APWAE,AKWAEKZ " + vbNewLine +
        "from {0}AufPos " + vbNewLine +
        "join {1}AufKopf on AKAUFKEY=APAUFKEY " + vbNewLine +
        "left join Produktgruppe on PGPGR=APPGR " + vbNewLine +
        "left join Farbe on FBFARBE=APFARBE " + vbNewLine +
        "where APAUF in (@RKAUF) " + vbNewLine +
        "group by APAUF,cast(APPOS/100 as integer),AKBESTDAT,APSAI,APART,PGBEZ,ltrim(str(APFARBE))+' - '+rtrim(FBBEZ),AKWAEKZ " + vbNewLine +
        "order by APAUF,cast(APPOS/100 as integer),APART " + vbNewLine,
        getSaiKZ(SAI), getSaiKZ(SAI)
        )

        sqlcmd1 = New SqlClient.SqlCommand(cmd1_str, _sqlcon)
        sqlcmd1.Parameters.Clear()
        sqlcmd1.Parameters.Add(New SqlClient.SqlParameter("@RKAUF", SqlDbType.Char)).Value = RKAUF
        sqldatareader1 = sqlcmd1.ExecuteReader()
        Dim stsText As String = ""
        Try
            While sqldatareader1.Read()
                ' The date and currency are overwritten on every row, so the title and the total
                ' row use the values of the last row read.
                AKBESTDAT = sqldatareader1.GetValue(sqldatareader1.GetOrdinal("AKBESTDAT"))

                stsText += "<tr>" +
                "<td style='text-align:left;'><font size='5'>&nbsp;" + sqldatareader1.GetValue(sqldatareader1.GetOrdinal("APPOS")).ToString + "&nbsp;</td>" +
                "<td style='text-align:right;'><font size='5'>" + sqldatareader1.GetValue(sqldatareader1.GetOrdinal("APSAI")).ToString + "&nbsp;&nbsp;&nbsp;&nbsp;</td>" +
                "<td style='text-align:right;'><font size='5'>" + sqldatareader1.GetValue(sqldatareader1.GetOrdinal("APART")).ToString + "&nbsp;&nbsp;</td>" +
                "<td style='text-align:left;'><font size='5'>&nbsp;&nbsp;" + sqldatareader1.GetString(sqldatareader1.GetOrdinal("PGBEZ")) + "</td>" +
                "<td style='text-align:left;'><font size='5'>&nbsp;&nbsp;" + sqldatareader1.GetString(sqldatareader1.GetOrdinal("FBBEZ")) + "</td>" +
                "<td style='text-align:right;'><font size='5'>" + sqldatareader1.GetValue(sqldatareader1.GetOrdinal("APMNG")).ToString + "&nbsp;&nbsp;&nbsp;</td>" +
                "<td style='text-align:right;'><font size='5'>" + sqldatareader1.GetDecimal(sqldatareader1.GetOrdinal("APWAE")).ToString + "&nbsp;&nbsp;</td>" +
                "<td style='text-align:left;'><font size='5'>" + sqldatareader1.GetString(sqldatareader1.GetOrdinal("AKWAEKZ")) + "</td>" +
                "</tr>"

                Summe1 += sqldatareader1.GetInt32(sqldatareader1.GetOrdinal("APMNG"))
                Summe2 += sqldatareader1.GetDecimal(sqldatareader1.GetOrdinal("APWAE"))
                WAEKZ = sqldatareader1.GetString(sqldatareader1.GetOrdinal("AKWAEKZ"))
                Zaehler += 1
            End While
        Catch ex As Exception
            ' Read errors are added to the tooltip text and also shown in a message box.
            stsText += Environment.NewLine + sprache("Fehler") + Environment.NewLine + ex.Message
            MsgBox(ex.Message)
        Finally
            sqldatareader1.Close()
            sqldatareader1.Dispose()
            sqlcmd1.Dispose()
        End Try

        ' Like the quantity tooltip, the header row needs at least one row and the total row needs
        ' at least two.
        If Zaehler >= 1 Then
            stsText = "<table style='border-collapse:collapse;padding:2px;'>" +
            "<tr style='font-weight:bold;border-bottom:solid 1px;'>" +
            "<td><font size='5'>" + sprache("Pos.") + "&nbsp;</td>" +
            "<td><font size='5'>&nbsp;&nbsp;" + sprache("Saison") + "&nbsp;</td>" +
            "<td><font size='5'>&nbsp;&nbsp;" + sprache("Artikel") + "&nbsp;</td>" +
            "<td><font size='5'>&nbsp;&nbsp;" + sprache("Bezeichnung") + "&nbsp;</td>" +
            "<td><font size='5'>&nbsp;&nbsp;" + sprache("Farbe") + "&nbsp;</td>" +
            "<td><font size='5'>&nbsp;&nbsp;" + sprache("Menge") + "&nbsp;</td>" +
            "<td><font size='5'>&nbsp;&nbsp;&nbsp;&nbsp;" + sprache("Wert") + "</td>" +
            "<td><font size='5'>&nbsp;&nbsp;&nbsp;&nbsp;</td>" +
            "</tr>" +
            stsText
        End If

        ' The quantity format has no zero digit, so a total of 0 shows as an empty cell. Values
        ' use two decimals with group separators from the current culture, for example 1234.5
        ' becomes 1,234.50.
        If Zaehler >= 2 Then
            stsText = stsText +
            "<tr style='font-weight:bold;border-top:solid 1px;'><td colspan='5'><font size='5'>Summe &nbsp;</td>" +
            "<td style='text-align:right;'><font size='5'>" + Summe1.ToString("###,###") + "&nbsp;&nbsp;&nbsp;</td>" +
            "<td style='text-align:right;'><font size='5'>" + Summe2.ToString("###,##0.00") + "&nbsp;&nbsp;</td>" +
            "<td style='text-align:right;'><font size='5'>" + WAEKZ + "&nbsp;&nbsp;</td></tr>"

        End If
        stsText = stsText +
                "</table>"

        Dim Text1 As String = "<font size='6'><strong>" + sprache("Details") + "&nbsp;" + sprache("zu") + "&nbsp;" + sprache("Auftrag") + "&nbsp;" + RKAUF.ToString + "&nbsp;" + sprache("vom") + "&nbsp;" + AKBESTDAT.ToShortDateString + "</strong></font><br>"
        Return Text1 + stsText
    End Function

    ''' <summary>
    ''' Rebuilds BildPos from the focused invoice's Rechpos rows. The grid is detached during the
    ''' rebuild so it does not refresh for each added row, then attached again at the end.
    ''' </summary>
    Public Sub vwRechKopf_FocusedRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vwRechKopf.FocusedRowChanged
        If vwRechKopf.FocusedRowHandle < 0 Then Return
        Dim dr As dsKundenstamm.RechkopfRow = CType(CType(vwRechKopf.GetRow(vwRechKopf.FocusedRowHandle), DataRowView).Row, dsKundenstamm.RechkopfRow)
        Dim RCHKEY As Integer = CInt(dr.RKRCHKEY)

        dgBildPos.DataMember = Nothing
        DsKundenstamm.BildPos.Clear()
        Dim draPos As dsKundenstamm.RechposRow
        Dim Popup As String

        For Each dra As DataRow In DsKundenstamm.Rechpos.Select(String.Format("RPRCHKEY={0}", RCHKEY))
            draPos = dra
            Popup = ""

            ' The brand text and currency come from the header row, not the position. The rest of
            ' the row uses position fields in the order AddBildPosRow expects.
            DsKundenstamm.BildPos.AddBildPosRow(draPos.RPRCHKEY, draPos.RPSAI, draPos.RPPBR, draPos.ARMAR, dr.RKMARKE,
                                                CDec(draPos.RPPOS), draPos.RPPGR, draPos.PGBEZ, draPos.RPART, "", draPos.RPFARBE, draPos.FBBEZ, 0, "", "",
                                                draPos.RPMNG, 0, Nothing, draPos.RPEUR, draPos.RPWAE, dr.RKWAEKZ, Nothing, Popup)

        Next

        ' fill_BildPos_Image receives the filled table, and its return value is stored in Ratio.
        Ratio = fill_BildPos_Image(DsKundenstamm.BildPos)

        dgBildPos.DataMember = "BildPos"
    End Sub

    ''' <summary>
    ''' Sets the image column width to row height divided by the image ratio. For example, a
    ''' 100-pixel row with the default ratio gives 100 / 1.38364779874214 ≈ 72.27, which rounds to
    ''' 72 pixels.
    ''' </summary>
    Public Sub vwBildPos_CalcRowHeight(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowHeightEventArgs) Handles vwBildPos.CalcRowHeight
        colIMAGE.Width = Convert.ToInt32(CDec(e.RowHeight) / GetRatio)
    End Sub

    ''' <summary>
    ''' Recomputes the image column width the same way when the grid is resized.
    ''' </summary>
    Public Sub dgBildPos_SizeChanged(sender As Object, e As System.EventArgs) Handles dgBildPos.SizeChanged
        colIMAGE.Width = Convert.ToInt32(CDec(vwBildPos.RowHeight) / GetRatio)
    End Sub

    ''' <summary>
    ''' Returns the height-to-width ratio of the first row's image. For example, a 300-pixel-high,
    ''' 200-pixel-wide image gives 1.5. When no data member is set or there are no rows, it returns
    ''' the default. The image bytes are decoded again on every call.
    ''' </summary>
    Public Function GetRatio() As Decimal
        Dim Ratio As Decimal = 1.38364779874214D
        Dim bmp As Image

        If dgBildPos.DataMember = Nothing Then
            Return Ratio
        Else
            If vwBildPos.RowCount = 0 Then
                Return Ratio
            Else
                Using mstream As New System.IO.MemoryStream(CType(vwBildPos.GetRowCellValue(0, colIMAGE), Byte()))
                    bmp = Image.FromStream(mstream)
                    If Not bmp Is Nothing Then
                        Ratio = bmp.Height / bmp.Width
                        bmp.Dispose()
                    End If
                End Using
                Return Ratio
            End If
        End If

    End Function

End Class
End Namespace
