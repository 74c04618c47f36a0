Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports EO.WebBrowser
Imports EO.WinForm


Namespace AIS
Public Class frmSerie
    ''' <summary>
    ''' Cache of the rows currently on screen. showArtikel checks it before querying, so switching
    ''' to another loaded article or resizing does not hit the database again.
    ''' </summary>
    Private ds As New dsAIS
    ''' <summary>
    ''' Grid columns and rows for the thumbnails of the non-shown articles. The fill_Table methods
    ''' set them and setlciSize reads them; anzRow can be 0, and then setlciSize leaves thumbnail
    ''' sizes alone.
    ''' </summary>
    Private anzCol As Integer
    Private anzRow As Integer
    ''' <summary>
    ''' Keys of the article currently shown. The thumbnail click, Prev/Next and resize paths reuse
    ''' them to re-render.
    ''' </summary>
    Public showSAI As Integer
    Public showPBR As Integer
    Public showART As Integer
    ''' <summary>
    ''' Replaced on every add360 call, so it only refers to the most recently created 360 view.
    ''' </summary>
    Public webControl1 As EO.WinForm.WebControl
    ''' <summary>
    ''' Lowest article number of each series for the current SAI/PBR, in series-name order.
    ''' get_Serien_Artikel fills it lazily and keeps it for the life of the form.
    ''' </summary>
    Dim lstSerien As New List(Of Integer)
    Public Sub frmSerie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShowInTaskbar = False
        Me.ControlBox = False
        Me.TopMost = True

        ' Restores the geometry saved by frmSerie_Closing.
        Me.Location = New System.Drawing.Point(AISUtils.LayoutSettings.ExtSERPosX, AISUtils.LayoutSettings.ExtSERPosY)
        Me.Size = New System.Drawing.Size(AISUtils.LayoutSettings.ExtSERWidth, AISUtils.LayoutSettings.ExtSERHeight)
        Me.WindowState = AISUtils.LayoutSettings.ExtSERState
    End Sub
    Public Sub frmSerie_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' When the form is minimized or maximized, RestoreBounds holds the normal-state rectangle.
        ' The saved position and size are therefore those of the normal window, and the state is
        ' stored separately.
        Dim rcBounds As System.Drawing.Rectangle = If(Me.WindowState = System.Windows.Forms.FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
        AISUtils.LayoutSettings.ExtSERPosX = rcBounds.X
        AISUtils.LayoutSettings.ExtSERPosY = rcBounds.Y
        AISUtils.LayoutSettings.ExtSERHeight = rcBounds.Height
        AISUtils.LayoutSettings.ExtSERWidth = rcBounds.Width
        AISUtils.LayoutSettings.ExtSERState = Me.WindowState
    End Sub

    Public Sub showArtikel(SAI As Integer, PBR As Integer, ART As Integer, Optional SQLwhere As String = "")
        showSAI = SAI
        showPBR = PBR
        showART = ART
        Me.ControlBox = True

        ' Without a filter, the series is queried only if the cache holds no row for this SAI and
        ' article; PBR is not part of that check. A filter always forces a new query.
        If SQLwhere = "" Then
            If ds.Serie.Select("ARSAI = " + showSAI.ToString() + " and ARART = " + showART.ToString()).Count = 0 Then fill_Table_Serie(showSAI, showPBR, showART)
        Else
            fill_Table_SQLwhere(showSAI, showPBR, showART, SQLwhere)
        End If
        If grpSerie.Items.Count > 0 Then CType(grpSerie.Items(0), DevExpress.XtraLayout.LayoutControlItem).Control.Focus()

        ' Redraw is suspended while both groups are rebuilt, so the layout does not repaint after
        ' each added item.
        AISUtils.SetRedraw(Me, False)
        ClearGroup(grpArtikel)
        ' The shown article goes into grpArtikel. A folder SAI/ART under the 360 path selects the
        ' web view; otherwise the still image is used.
        For Each sRowArt As dsAIS.SerieRow In ds.Serie.Select("ARART = " + showART.ToString())
            If My.Computer.FileSystem.DirectoryExists(AISUtils._Pfad360 & sRowArt.ARSAI.ToString & "/" & sRowArt.ARART.ToString) Then
                add360(sRowArt.ARART, sRowArt.ARURL, grpArtikel)
            Else
                addPicture(sRowArt.ARSAI, sRowArt.ARPBR, sRowArt.ARART, grpArtikel)
            End If
            ' The Tag holds the shown article number for the purchase button.
            grpArtikel.Tag = sRowArt.ARART
        Next
        If grpArtikel.Items.Count > 0 Then CType(grpArtikel.Items(0), DevExpress.XtraLayout.LayoutControlItem).Control.Focus()

        ClearGroup(grpSerie)
        ' Every other loaded row becomes a thumbnail in grpSerie, ordered by the remapped ARPGR
        ' value.
        For Each sRowSerie As dsAIS.SerieRow In ds.Serie.Select("ARART <> " + showART.ToString(), "ARPGR ASC")
            addPicture(sRowSerie.ARSAI, sRowSerie.ARPBR, sRowSerie.ARART, grpSerie)
        Next

        AISUtils.SetRedraw(Me, True)
        Me.Refresh()
    End Sub
    Public Sub ClearGroup(ByVal group As LayoutControlGroup)
        ' Iterates over a copy because the items are disposed inside the loop. Images are disposed
        ' first, so files opened by Image.FromFile are released before the group is emptied.
        For Each lci As LayoutControlItem In group.Items.ToList
            If TypeOf lci.Control Is PictureEdit Then
                If CType(lci.Control, PictureEdit).Image IsNot Nothing Then
                    CType(lci.Control, PictureEdit).Image.Dispose()
                End If
            End If
            If lci.Control IsNot Nothing Then lci.Control.Dispose()
            lci.Dispose()
        Next
        group.Clear()
    End Sub
    Public Sub fill_Table_Serie(ByVal SAI As Integer, ByVal PBR As Integer, ByVal ART As Integer)
        ' Loads the active (ARSPERRKZ not 'J') variant 1 articles of the same SAI and PBR whose
        ' series matches that of the given article. ARPGR 600–699 becomes 250 and 700–799 becomes
        ' 150, which moves those groups earlier in the sort. ARURL points to the article's 360
        ' Index.html.
        Dim SqlCommand As String = "select ARSAI,ARPBR,case when ARPGR between 700 and 799 then 150 when ARPGR between 600 and 699 then 250 else ARPGR end as ARPGR,ARART, 'file:///" & AISUtils._Pfad360 & "'+ str(ARSAI, 2, 0) + '/' + Str(ARART, 5, 0) + '/Index.html' as ARURL from Artikel where ARSAI=@ARSAI and ARPBR=@ARPBR and ARVAR=@ARVAR and ARSER=(select Top 1 ARSER from Artikel where ARSAI=@ARSAI And ARPBR=@ARPBR And ARART=@ARART And ARVAR=1) And ARSPERRKZ<>'J' order by ARSAI,ARPBR,ARPGR,ARART "
        Dim SqlDA As New SqlClient.SqlDataAdapter(SqlCommand, AISUtils._sqlcon)
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARSAI", SqlDbType.Int)).Value = SAI
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARPBR", SqlDbType.Int)).Value = PBR
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARART", SqlDbType.Int)).Value = ART
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARVAR", SqlDbType.Int)).Value = 1
        ds.Serie.Clear()
        SqlDA.Fill(ds.Serie)

        ' Columns depend on the number of other articles, n = Count − 1. For example, n = 9 gives
        ' 3, n = 10 gives 5, n = 16 or 17 gives 5, n = 19 gives 6 and n = 7 gives 4. Multiples of
        ' three always get 3, even large ones such as 18. An empty result gives n = −1, which
        ' falls through to 4 because VB Mod keeps the sign.
        If ((ds.Serie.Count - 1) Mod 3 = 0) Then
            anzCol = 3
        ElseIf ((ds.Serie.Count - 1) Mod 5 = 0) OrElse ((ds.Serie.Count - 1 > 15) And (ds.Serie.Count - 1 < 18)) Then
            anzCol = 5
        ElseIf ((ds.Serie.Count - 1) >= 18) Then
            anzCol = 6
        Else
            anzCol = 4
        End If

        ' Adding 0.49 before CInt rounds any remainder up. For n = 7 over 4 columns, 1.75 + 0.49 =
        ' 2.24 gives 2 rows; for n = 13, 3.25 + 0.49 gives 4 rows. n = 0 or −1 yields 0 rows.
        anzRow = CInt(((ds.Serie.Count - 1) / anzCol) + 0.49)
    End Sub
    Public Sub fill_Table_SQLwhere(ByVal SAI As Integer, ByVal PBR As Integer, ByVal ART As Integer, ByVal SQLwhere As String)
        ' Returns the given article plus at most 41 others of the same SAI and PBR that satisfy
        ' SQLwhere. SQLwhere is appended as raw SQL text and must be a valid condition on Artikel
        ' columns. Unlike fill_Table_Serie, the other articles need not share the article's
        ' series.
        Dim SqlCommand As String = "select ARSAI,ARPBR,case when ARPGR between 700 and 799 then 150 when ARPGR between 600 and 699 then 250 else ARPGR end as ARPGR,ARART, 'file:///" & AISUtils._Pfad360 & "'+ str(ARSAI, 2, 0) + '/' + str(ARART, 5, 0) + '/Index.html' as ARURL from Artikel where ARSAI=@ARSAI and ARPBR=@ARPBR and ARVAR=@ARVAR and ARART=@ARART and ARSPERRKZ<>'J' " &
                                   "union all select TOP 41 ARSAI,ARPBR,case when ARPGR between 700 and 799 then 150 when ARPGR between 600 and 699 then 250 else ARPGR end as ARPGR,ARART, 'file:///" & AISUtils._Pfad360 & "'+ str(ARSAI, 2, 0) + '/' + str(ARART, 5, 0) + '/Index.html' as ARURL from Artikel where ARSAI=@ARSAI and ARPBR=@ARPBR and ARVAR=@ARVAR and ARART<>@ARART and " + SQLwhere + " and ARSPERRKZ<>'J' " &
                                   "order by ARSAI,ARPBR,ARPGR,ARART "
        Dim SqlDA As New SqlClient.SqlDataAdapter(SqlCommand, AISUtils._sqlcon)
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARSAI", SqlDbType.Int)).Value = SAI
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARPBR", SqlDbType.Int)).Value = PBR
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARVAR", SqlDbType.Int)).Value = 1
        SqlDA.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@ARART", SqlDbType.Int)).Value = ART
        ds.Serie.Clear()
        SqlDA.Fill(ds.Serie)

        ' Same scheme as fill_Table_Serie, extended for up to 41 others. Multiples of five get 5
        ' columns only up to 20, 18 to 34 get 6 and 35 or more get 7, unless a multiple of three
        ' comes first. For example, n = 25 gives 6, n = 40 gives 7 and n = 36 gives 3.
        If ((ds.Serie.Count - 1) Mod 3 = 0) Then
            anzCol = 3
        ElseIf (((ds.Serie.Count - 1) Mod 5 = 0) And (ds.Serie.Count - 1) <= 20) OrElse ((ds.Serie.Count - 1 > 15) And (ds.Serie.Count - 1 < 18)) Then
            anzCol = 5
        ElseIf ((ds.Serie.Count - 1) >= 18) AndAlso ((ds.Serie.Count - 1) < 35) Then
            anzCol = 6
        ElseIf ((ds.Serie.Count - 1) >= 35) Then
            anzCol = 7
        Else
            anzCol = 4
        End If

        anzRow = CInt(((ds.Serie.Count - 1) / anzCol) + 0.49)
    End Sub
    Public Sub add360(ByVal ART As Integer, ByVal URL As String, ByVal grp As LayoutControlGroup)
        ' Each call creates a new browser control that loads the 360 page from the row's ARURL.
        webControl1 = New EO.WinForm.WebControl()
        webControl1.WebView = New EO.WebBrowser.WebView()
        webControl1.WebView.Url = URL
        initLCI(webControl1, ART, grp)
    End Sub
    Public Sub addPicture(ByVal SAI As Integer, ByVal PBR As Integer, ByVal ART As Integer, ByVal grp As LayoutControlGroup)
        Dim pic As New PictureEdit
        ' The layout item is created and sized before the image is assigned.
        initLCI(pic, ART, grp)

        Dim bild As Image
        ' Pictures are expected at the image path \SAI\PBR\ART.jpg. When that file is absent, the
        ' NoFoto resource is shown instead.
        If My.Computer.FileSystem.FileExists(AISUtils._PfadBilder & SAI.ToString() & "\" & PBR.ToString() & "\" & ART.ToString() & ".jpg") Then
            bild = Image.FromFile(AISUtils.nativ(AISUtils._PfadBilder & SAI.ToString() & "\" & PBR.ToString() & "\" & ART.ToString() & ".jpg"))
        Else
            bild = My.Resources.NoFoto
        End If

        pic.Image = bild
        pic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        pic.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pic.Properties.AllowFocused = False
        pic.Tag = ART

        ' Only thumbnails get a click handler. Clicking one makes its article the shown one and
        ' re-renders with the current SAI and PBR, normally from the cache.
        If ART <> showART Then
            AddHandler pic.Click, Sub(sender As Object, e As EventArgs)
                                      showART = CInt(CType(sender, DevExpress.XtraEditors.PictureEdit).Tag)
                                      showArtikel(showSAI, showPBR, showART)
                                  End Sub
        End If
    End Sub
    Public Sub initLCI(ByVal ctl As Control, ByVal ART As Integer, ByVal grp As LayoutControlGroup)
        Dim lci As New LayoutControlItem(grp, True)
        lci.Control = ctl
        lci.Padding = New DevExpress.XtraLayout.Utils.Padding(0)
        lci.Spacing = New DevExpress.XtraLayout.Utils.Padding(0)
        ' The shown article's item gets the large size; all others get grid cell sizes.
        setlciSize(lci, ART = showART)
        lci.Text = ART.ToString()
        lci.TextLocation = DevExpress.Utils.Locations.Bottom
        lci.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        lci.AppearanceItemCaption.Font = New Font("Tahoma", 16, FontStyle.Bold)
    End Sub
    ''' <summary>
    ''' In portrait, the shown article takes the full width and 75, 66 or 50 percent of the height
    ''' for 1, 2 or more rows (also 50 for 0 rows); a client of 800×1200 with two rows gives
    ''' 800×792. In landscape, it takes half the width and the full height.
    ''' </summary>
    Public Sub setlciSize(ByVal lci As LayoutControlItem, ByVal modeShowART As Boolean)
        If modeShowART Then
            Dim Faktor As Decimal
            If isOrientationPortrait() Then
                If anzRow = 1 Then
                    Faktor = 0.75D
                ElseIf anzRow = 2 Then
                    Faktor = 0.66D
                Else
                    Faktor = 0.5D
                End If
                lci.Size = New Size(Me.ClientSize.Width, CInt(Me.ClientSize.Height * Faktor))
            Else
                Faktor = 0.5D
                lci.Size = New Size(CInt(Me.ClientSize.Width * Faktor), Me.ClientSize.Height)
            End If
        Else
            ' 6 pixels are reserved for a scroll bar. The anzRow guard avoids dividing by zero,
            ' whose infinite result CInt would reject with an overflow.
            Dim hScrollBar As Integer = 6
            If Not (anzRow < 1) Then
                If isOrientationPortrait() Then
                    lci.Size = New Size(CInt((lci.Parent.Width - hScrollBar) / anzCol), CInt((Me.ClientSize.Height - grpArtikel.Height - hScrollBar) / anzRow))
                Else
                    ' For example, a client of 1600×900, grpArtikel 800 wide, 4 columns and 2 rows
                    ' gives 800/4 − 6 = 194 wide and 894/2 = 447 high.
                    lci.Size = New Size(CInt((Me.ClientSize.Width - grpArtikel.Width) / anzCol) - hScrollBar, CInt((Me.ClientSize.Height - hScrollBar) / anzRow))
                End If
            End If
        End If
    End Sub
    Public Function isOrientationPortrait() As Boolean
        ' Compares the outer form size, not the client area.
        Return Me.Height > Me.Width
    End Function
    ''' <summary>
    ''' Puts the thumbnail group below the shown article in portrait and to its right in landscape,
    ''' then rebuilds so every item is resized for the new area.
    ''' </summary>
    Public Sub frmSerie_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        If isOrientationPortrait() Then
            grpSerie.Move(grpArtikel, DevExpress.XtraLayout.Utils.InsertType.Bottom, DevExpress.XtraLayout.Utils.MoveType.Outside)
        Else
            grpSerie.Move(grpArtikel, DevExpress.XtraLayout.Utils.InsertType.Right, DevExpress.XtraLayout.Utils.MoveType.Outside)
        End If
        ' Called without a filter, so the cached rows are reused rather than queried again. This
        ' also holds after a filtered load, because those rows contain the shown article.
        If Me.Visible AndAlso ds.Serie.Count > 0 Then showArtikel(showSAI, showPBR, showART)
    End Sub
    Public Sub btnSerieNP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSerie_Next.Click, btnSerie_Prev.Click
        ' The buttons are told apart by name, read from sender through late binding.
        If sender.name = btnSerie_Prev.Name Then
            showArtikel(showSAI, showPBR, get_Serien_Artikel(showART, "PREV"))
        ElseIf sender.name = btnSerie_Next.Name Then
            showArtikel(showSAI, showPBR, get_Serien_Artikel(showART, "NEXT"))
        End If
    End Sub
    Public Event btnSerieKaufClick(intART As Integer)
    ''' <summary>
    ''' grpArtikel.Tag holds the last article that showArtikel placed in that group.
    ''' </summary>
    Public Sub btnSerie_Kauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerie_Kauf.Click
        Dim intART As Integer = CInt(grpArtikel.Tag)

        RaiseEvent btnSerieKaufClick(intART)
        ' The form closes itself only when its left edge lies between −400 and 400 pixels.
        If Me.Location.X > -400 AndAlso Me.Location.X < 400 Then Me.Close()
    End Sub
    Public Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Public Function get_Serien_Artikel(ByVal intART As Integer, ByVal strMode As String) As Integer
        ' The list is built only while empty, so it reflects the SAI and PBR of the first call.
        ' Each entry is the lowest variant 1, unblocked article with ARPGR below 910 for one
        ' series name.
        If lstSerien.Count = 0 Then
            Dim strSQL As String = "select SEBEZ, min(ARART) as ARART from Artikel join Serie on ARSER=SESER where ARSAI=@ARSAI and ARPBR=@ARPBR and ARVAR=1 and ARPGR<910 and ARSPERRKZ<>'J' group by SEBEZ order by SEBEZ "
            Dim rdr As SqlClient.SqlDataReader = Nothing
            Dim cmd As New SqlClient.SqlCommand(strSQL, AISUtils._sqlcon)
            cmd.Parameters.Clear()
            cmd.Parameters.Add(New SqlClient.SqlParameter("@ARSAI", SqlDbType.Int)).Value = showSAI
            cmd.Parameters.Add(New SqlClient.SqlParameter("@ARPBR", SqlDbType.Int)).Value = showPBR
            Try
                rdr = cmd.ExecuteReader
                lstSerien.Clear()
                While rdr.Read
                    lstSerien.Add(rdr.GetInt32(rdr.GetOrdinal("ARART")))
                End While
            Catch ex As Exception
                ' A failed query is reported in a modal box and leaves the list empty, which makes
                ' the function return intART unchanged.
                MsgBox(ex.Message, MsgBoxStyle.SystemModal)
            Finally
                If rdr IsNot Nothing Then
                    rdr.Close()
                    rdr.Dispose()
                End If
                cmd.Dispose()
            End Try
        End If

        If lstSerien.Count = 0 Then Return intART

        ' An article that is not itself a list entry is mapped to the lowest article of its series
        ' name. For example, with the list [101, 205, 330] and intART 210 in the series starting
        ' at 205, the index is 1, so NEXT returns 330 and PREV returns 101.
        Dim intIndex As Integer = lstSerien.IndexOf(intART)
        If intIndex < 0 Then
            Dim cmdSer As New SqlClient.SqlCommand("select min(ARART) from Artikel join Serie on ARSER=SESER where ARSAI=@ARSAI and ARPBR=@ARPBR and ARVAR=1 and ARPGR<910 and ARSPERRKZ<>'J' and SEBEZ=(select top 1 SEBEZ from Artikel join Serie on ARSER=SESER where ARSAI=@ARSAI and ARPBR=@ARPBR and ARART=@ARART and ARVAR=1) ", AISUtils._sqlcon)
            cmdSer.Parameters.Add(New SqlClient.SqlParameter("@ARSAI", SqlDbType.Int)).Value = showSAI
            cmdSer.Parameters.Add(New SqlClient.SqlParameter("@ARPBR", SqlDbType.Int)).Value = showPBR
            cmdSer.Parameters.Add(New SqlClient.SqlParameter("@ARART", SqlDbType.Int)).Value = intART
            Try
                Dim objMin As Object = cmdSer.ExecuteScalar()
                If objMin IsNot Nothing AndAlso Not IsDBNull(objMin) Then intIndex = lstSerien.IndexOf(CInt(objMin))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.SystemModal)
            Finally
                cmdSer.Dispose()
            End Try
        End If
        Dim iData As Integer
        Dim intReturn As Integer = 0
        iData = intIndex
        ' Navigation wraps: NEXT from the last entry gives the first, and PREV from the first
        ' gives the last. An index still at −1 here gives the first entry for NEXT and the last
        ' for PREV.
        If strMode.ToUpper = "NEXT" Then
            If iData + 1 <= lstSerien.Count - 1 Then
                intReturn = lstSerien.Item(iData + 1)
            Else
                intReturn = lstSerien.Item(0)
            End If
        ElseIf strMode.ToUpper = "PREV" Then
            If iData - 1 < 0 Then
                intReturn = lstSerien.Item(lstSerien.Count - 1)
            Else
                intReturn = lstSerien.Item(iData - 1)
            End If
        End If
        ' A mode other than NEXT or PREV, or a list entry of 0, leaves intReturn at 0, and then
        ' the current article is returned.
        If intReturn <> 0 Then
            Return intReturn
        Else
            Return intART
        End If
    End Function
End Class
End Namespace
