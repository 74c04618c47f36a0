' Shows one customer's returns in a grid and, for the focused return position, a second grid that
' holds a picture row for that position. fill loads the returns for the current firm and the given
' customer. Each return's nine numbered slot columns become one row per position with a nonzero
' quantity. When _SPR is not "DE", the reason and decision texts are translated, and then fill
' calls the focus handler itself. That handler rebuilds the BildPos table from the matching
' Retouren rows and passes it to fill_BildPos_Image. The height and size handlers size the image
' column from the first picture's height-to-width ratio.
Imports DevExpress.XtraGrid.Columns
Imports System.IO

Namespace AIS
Public Class ctlKD_Retouren
    Dim Menge, Menge2, Menge3 As Integer
    ''' <summary>
    ''' Ratio is reassigned from fill_BildPos_Image on each focus change; GetRatio uses its own
    ''' local of the same name with the same default.
    ''' </summary>
    Dim Wert, Wert2, Wert3, Wert4 As Decimal, Ratio As Decimal = 1.38364779874214D
    ''' <summary>
    ''' Stays True until the first time the control becomes visible, so the saved layouts are
    ''' applied only once.
    ''' </summary>
    Dim bolFirstLoad As Boolean = True
    Public Sub init()
        ' One menu instance is attached to both grids.
        Dim menu As ContextMenuStrip = (New clsDXGridMenu(True)).Menu

        dgKD_Retouren.ContextMenuStrip = menu
        dgBildPos.ContextMenuStrip = menu

        colWAE.Visible = False
    End Sub
    Public Sub ctlKD_Retouren_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then

            bolFirstLoad = False
            Call DxGridLayout.SetLayoutToSplitter(Me.splitKD_Retouren)
            Call DxGridLayout.SetLayoutToGridDX(Me.vwKD_Retouren)
            Call DxGridLayout.SetLayoutToGridDX(Me.vwBildPos)

            ' A saved splitter position of exactly 987 is replaced with one relative to the
            ' current width, e.g. a control 1200 wide gets 840.
            If Me.splitKD_Retouren.SplitterPosition = 987 Then Me.splitKD_Retouren.SplitterPosition = Me.Width - 360

        End If
    End Sub
    Public Sub finish()

    End Sub
    ''' <summary>
    ''' Captions are looked up through sprache at call time, so this must run again after the
    ''' language changes.
    ''' </summary>
    Public Sub set_sprache()

        colRTRETDAT.Caption = sprache("Datum")
        colRTRET.Caption = sprache("Retoure")
        colRTPOS.Caption = sprache("Position")
        colRTSAI.Caption = sprache("Saison")
        colMABEZ1.Caption = sprache("Marke")
        colRTART.Caption = sprache("Artikel")
        colRTFARBE.Caption = sprache("Farbe")
        colFBBEZ.Caption = sprache("Bezeichung")
        colRTGROCUP.Caption = sprache("Größe")
        colRTMNG.Caption = sprache("Menge")
        colRGBEZ.Caption = sprache("Grund")
        colREBEZ.Caption = sprache("Entscheid")

    End Sub
    Public Sub ChangeColor()
        Me.vwBildPos.Appearance.Empty.BackColor = _Backcolor
    End Sub
    Public Sub fill(ByVal KDN As Integer)
        ' Each union branch reads one of the nine slots and tags it with its slot number as RTPOS,
        ' keeping it only if its quantity is nonzero. A return with RTMENGE01=2, RTMENGE02=0 and
        ' RTMENGE03=1 therefore yields two rows, with RTPOS 1 and 3. The brand falls back to RTPBR
        ' when the article has none, and rows come out newest date first.
        Dim strsql As String = vbCrLf & _
        "select RTFIR,RTKDN,RTRETDAT,RTRET,RTPOS,RTSAI,RTPBR,RTART,RTARTKEY,isnull(ARMAR,RTPBR) as RTMAR,isnull(MABEZ,'') as MABEZ,isnull(ARPGR,0) as RTPGR,isnull(PGBEZ,'') as PGBEZ,RTFARBE as RTFARBE,rtrim(FBBEZ) as FBBEZ,rtrim(RTGROCUP) as RTGROCUP,RTMNG,rtrim(RGBEZ) as RGBEZ,rtrim(REBEZ) as REBEZ " & vbCrLf & _
        "from (" & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,1 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE01 as RTFARBE,rtrim(RTGROESSE01) as RTGROCUP,RTMENGE01 as RTMNG,RTPREIS01 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE01<>0 " & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,2 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE02 as RTFARBE,rtrim(RTGROESSE02) as RTGROCUP,RTMENGE02 as RTMNG,RTPREIS02 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE02<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,3 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE03 as RTFARBE,rtrim(RTGROESSE03) as RTGROCUP,RTMENGE03 as RTMNG,RTPREIS03 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE03<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,4 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE04 as RTFARBE,rtrim(RTGROESSE04) as RTGROCUP,RTMENGE04 as RTMNG,RTPREIS04 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE04<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,5 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE05 as RTFARBE,rtrim(RTGROESSE05) as RTGROCUP,RTMENGE05 as RTMNG,RTPREIS05 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE05<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,6 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE06 as RTFARBE,rtrim(RTGROESSE06) as RTGROCUP,RTMENGE06 as RTMNG,RTPREIS06 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE06<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,7 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE07 as RTFARBE,rtrim(RTGROESSE07) as RTGROCUP,RTMENGE07 as RTMNG,RTPREIS07 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE07<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,8 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE08 as RTFARBE,rtrim(RTGROESSE08) as RTGROCUP,RTMENGE08 as RTMNG,RTPREIS08 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE08<>0" & vbCrLf & _
        "union all " & vbCrLf & _
        "select RTFIR,RTKDN,RTRET,9 as RTPOS,RTRETDAT,RTRETOURKZ,RTENTSCHKZ,RTSAI,RTPBR,RTART,RTARTKEY,RTFARBE09 as RTFARBE,rtrim(RTGROESSE09) as RTGROCUP,RTMENGE09 as RTMNG,RTPREIS09 as RTPREIS " & vbCrLf & _
        "from Retouren " & vbCrLf & _
        "where RTFIR=@FIR and RTKDN=@KDN and RTMENGE09<>0" & vbCrLf & _
        ") as Retouren " & vbCrLf & _
        "left join Artikel on ARARTKEY=RTARTKEY " & vbCrLf & _
        "left join Produktgruppe on PGPGR=ARPGR  " & vbCrLf & _
        "left join Marke on MAMAR=isnull(ARMAR,RTPBR) " & vbCrLf & _
        "left join Farbe on FBFARBE=RTFARBE  " & vbCrLf & _
        "left join Retourengrund on RTRETOURKZ=RGRETOURKZ  " & vbCrLf & _
        "left join Retourenentscheid on RTENTSCHKZ=REENTSCHKZ   " & vbCrLf & _
        "order by RTRETDAT desc,RTRET,RTPOS" & vbCrLf

        Dim datenadapter As New SqlClient.SqlDataAdapter(strsql, _sqlcon)
        ' The firm comes from the global _FIR and the customer from the argument; both are bound
        ' as int parameters rather than concatenated.
        datenadapter.SelectCommand.Parameters.Clear()
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        datenadapter.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN


        ' Cleared before filling so that repeated calls replace the rows instead of appending to
        ' them.
        Me.DsKundenstamm.Retouren.Clear()

        Try
            datenadapter.Fill(Me.DsKundenstamm.Retouren)
            ' The query text is kept in the grid's Tag only after a successful fill.
            dgKD_Retouren.Tag = strsql

        Catch ex As Exception
            ' On failure the message is shown and the table stays empty; the code below still
            ' runs.
            MsgBox(ex.Message)
        Finally
            datenadapter.Dispose()
        End Try

        If Not _SPR = "DE" Then

            For Each row As dsKundenstamm.RetourenRow In Me.DsKundenstamm.Retouren
                If Not (row.IsRGBEZNull) Then
                    ' Replaces the stored texts in the loaded rows, so later reads of RGBEZ and
                    ' REBEZ see the translated values.
                    row.RGBEZ = sprache(row.RGBEZ.Trim)
                End If
                If Not (row.IsREBEZNull) Then
                    row.REBEZ = sprache(row.REBEZ.Trim)
                End If
            Next
        End If

        Me.DsKundenstamm.BildPos.Clear()
        ' Refreshing a table does not raise FocusedRowChanged by itself, so the handler is called
        ' directly to rebuild the picture grid for the row that now has focus.
        vwRetouren_FocusedRowChanged(dgKD_Retouren, Nothing)
        Me.dgKD_Retouren.Focus()
    End Sub
    Public Sub dgRetouren_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgKD_Retouren.MouseMove
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

        hitInfo = Me.vwKD_Retouren.CalcHitInfo(e.Location)
        Dim row As dsKundenstamm.RetourenRow = CType(Me.vwKD_Retouren.GetDataRow(hitInfo.RowHandle), dsKundenstamm.RetourenRow)

        ' Off a cell or on a row without data, the tooltip is cleared.
        If Not hitInfo.InRowCell OrElse row Is Nothing Then
            Me.C1SuperTooltip1.SetToolTip(CType(vwKD_Retouren.GridControl, Control), Nothing)
        Else
            Dim txt As String = Nothing
            ' Only the season column gets text, from getSAIBez; any other column sets Nothing,
            ' which clears the tip.
            If hitInfo.Column.FieldName = colRTSAI.FieldName Then

                txt = getSAIBez(row.RTSAI)

            End If
            Me.C1SuperTooltip1.SetToolTip(CType(vwKD_Retouren.GridControl, Control), txt)
        End If

    End Sub
    Public Sub vwRetouren_FocusedRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vwKD_Retouren.FocusedRowChanged

        ' Negative handles, such as no rows or a group row, have no data row, so nothing is
        ' rebuilt.
        If Me.vwKD_Retouren.FocusedRowHandle < 0 Then Return

        Dim row As dsKundenstamm.RetourenRow = CType(CType(Me.vwKD_Retouren.GetRow(Me.vwKD_Retouren.FocusedRowHandle), DataRowView).Row, dsKundenstamm.RetourenRow)

        Dim Retoure As Integer = row.RTRET
        Dim Position As Integer = row.RTPOS

        ' The grid is detached while BildPos is cleared and refilled, then reattached afterwards.
        Me.dgBildPos.DataMember = Nothing
        Me.DsKundenstamm.BildPos.Clear()

        ' Matches only on return number and position; fill has already limited Retouren to one
        ' firm and customer.
        For Each row_DB As dsKundenstamm.RetourenRow In Me.DsKundenstamm.Retouren.Select(String.Format("RTRET={0} and RTPOS={1}", Retoure, Position))


            Dim pfad As String = ""

            ' The picture path is passed as an empty string, and the remaining numeric and text
            ' arguments are zero or empty.
            DsKundenstamm.BildPos.AddBildPosRow(row_DB.RTRET, row_DB.RTSAI, row_DB.RTPBR, row_DB.RTMAR, row.MABEZ, 1, _
                                                row_DB.RTPGR, row_DB.PGBEZ, row_DB.RTART, "", _
                                                row_DB.RTFARBE, row_DB.FBBEZ, 0, row_DB.RTGROCUP, "", row_DB.RTMNG, _
                                                0, 0, 0, 0, "", Nothing, pfad)

        Next

        ' Image loading is left to fill_BildPos_Image, which works on the whole BildPos table.
        Ratio = fill_BildPos_Image(Me.DsKundenstamm.BildPos)
        Me.dgBildPos.DataMember = "BildPos"

    End Sub
    Public Sub vwBildPos_CalcRowHeight(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowHeightEventArgs) Handles vwBildPos.CalcRowHeight
        ' Width is row height divided by height/width, e.g. a 300×200 picture gives 1.5, so a row
        ' 150 high gets an image column 100 wide.
        colIMAGE.Width = CInt(e.RowHeight / GetRatio())
    End Sub
    Public Sub dgBildPos_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBildPos.SizeChanged
        ' Same sizing as CalcRowHeight, using the view's configured row height when the grid is
        ' resized.
        colIMAGE.Width = CInt(vwBildPos.RowHeight / GetRatio())
    End Sub

    ''' <summary>
    ''' Returns the fixed default while the grid is unbound or empty; otherwise it decodes only the
    ''' image bytes in the first row, so every row is sized from that picture. The first row's IMAGE
    ''' cell must hold a byte array.
    ''' </summary>
    Public Function GetRatio() As Decimal
        Dim Ratio As Decimal = 1.38364779874214D
        If Me.dgBildPos.DataMember = Nothing Then Return Ratio
        If Me.vwBildPos.RowCount = 0 Then Return Ratio


        'Control Foto lesen
        Using ms As New System.IO.MemoryStream(CType(vwBildPos.GetRowCellValue(0, colIMAGE), Byte()))
            Dim bmResult As System.Drawing.Image = System.Drawing.Image.FromStream(ms)

            If Not bmResult Is Nothing Then
                ' Both sides are Integer, and VB's / divides in floating point, so 300/200 gives
                ' 1.5 before conversion to Decimal.
                Ratio = CDec(bmResult.Height / bmResult.Width)
                bmResult.Dispose()
            End If
        End Using

        Return Ratio

    End Function

End Class
End Namespace
