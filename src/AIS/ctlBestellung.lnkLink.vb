Imports System.Data.SqlClient
Imports System.IO

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

#Region "Artikelmerkmale"
    ''' <summary>
    ''' Lists the articles of the season and brand matching the SQL filter in the link's Tag in the
    ''' article list (picture and number); a double-click there orders one. With the series window
    ''' open, the window shows them too.
    ''' </summary>
    Public Sub lnkLink_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkName.LinkClicked, lnkHGR.LinkClicked, lnkPGR.LinkClicked, lnkEZT.LinkClicked,
            lnkMAS.LinkClicked, lnkSER.LinkClicked, lnkALO.LinkClicked, lnkANI.LinkClicked, lnkBLU.LinkClicked, lnkBLW.LinkClicked, lnkBUN.LinkClicked, lnkETH.LinkClicked,
            lnkFOT.LinkClicked, lnkGRA.LinkClicked, lnkKAR.LinkClicked, lnkMARI.LinkClicked, lnkPAI.LinkClicked, lnkPLA.LinkClicked, lnkSTK.LinkClicked, lnkSTR.LinkClicked,
            lnkTUP.LinkClicked, lnkMAR.LinkClicked, lnkFLY.LinkClicked, lnkBEA.LinkClicked, lnkSCH.LinkClicked, lnkSCH2.LinkClicked, lnkKatSeite.LinkClicked, lnkRang.LinkClicked,
            lnkBigSize.LinkClicked, lnkCupA.LinkClicked, lnkCupGH.LinkClicked, lnkUNI.LinkClicked, lnkNOS.LinkClicked, lnkCAB.LinkClicked, lnkCUL.LinkClicked,
            lnkLiefertermin.LinkClicked, lnkQual1.LinkClicked, lnkQual2.LinkClicked, lnkQual3.LinkClicked, lnkMatZus.LinkClicked, lnkBAN.LinkClicked, lnkTRI.LinkClicked,
            lnkPUP.LinkClicked, lnkBUS.LinkClicked, lnkBLA.LinkClicked, lnkSCL.LinkClicked, lnkHSC.LinkClicked, lnkBUE.LinkClicked, lnkIBU.LinkClicked, lnkHUE.LinkClicked,
            lnkTSL.LinkClicked, lnkVSH.LinkClicked, lnkHBU.LinkClicked, lnkTRV.LinkClicked, lnkTAU.LinkClicked, lnkTAB.LinkClicked, lnkTWA.LinkClicked, lnkSPC.LinkClicked,
            lnkSUC.LinkClicked, lnkSTU.LinkClicked, lnkHST.LinkClicked, lnkHRU.LinkClicked, lnkTRU.LinkClicked, lnkKRU.LinkClicked, lnkSRU.LinkClicked, lnkKMV.LinkClicked
        ' The Tag of the clicked link holds an SQL condition. A link with no Tag, or with a blank
        ' one, gives an empty filter, and the click then does nothing.
        Dim Filter As String = CStr(If(CType(sender, Control).Tag, ""))
        If Filter.Trim = "" Then Exit Sub

        ' Only the first variant of each article is listed, and only if it is not locked and its
        ' product group number is below the advertising group. Results are sorted by variant rank,
        ' then by article number. The Tag text is appended after the fixed conditions exactly as
        ' it is, so it must be a complete boolean SQL expression.
        Dim cmd As New SqlCommand("select ARART,ARNAME from ARTIKEL where ARSAI=@SAI and ARFIR=@FIR and ARPBR=@PBR and ARVAR=1 and ARSPERRKZ<>'J' and ARPGR<@PGR and " & Filter & " order by ARRANGVAR1,ARART", _sqlcon)
        ' Val reads only the leading number of the combo text, so any description after the season
        ' or brand number is ignored.
        cmd.Parameters.Add("@SAI", SqlDbType.Int).Value = Val(cbxSAI.Text)
        cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = cbxFIR
        cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = Val(cbxPBR.Text)
        cmd.Parameters.Add("@PGR", SqlDbType.Int).Value = _PGR_Werbung
        Dim t As New DataTable
        Try
            ' If the query fails, its message is shown and the method returns. The current article
            ' list stays as it was because nothing has been cleared yet.
            Call New SqlDataAdapter(cmd).Fill(t)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.SystemModal, sprache("Fehler"))
            Exit Sub
        End Try

        Me.Cursor = Cursors.WaitCursor
        ' BeginUpdate stops repainting while the list is rebuilt. The EndUpdate call below is
        ' needed to show the list again.
        lvwArtikel.BeginUpdate()
        lvwArtikel.Items.Clear()
        ' The image list is cleared together with the items because each item refers to its
        ' picture by position, and positions start again at 0.
        imlArtikel.Images.Clear()
        ' Pictures are looked up in a folder per season and then per brand below the picture root,
        ' for example <root>24\1\ for season 24 and brand 1.
        Dim Pfad As String = _PfadBilder & Val(cbxSAI.Text).ToString & "\" & Val(cbxPBR.Text).ToString & "\"
        For Each r As DataRow In t.Rows
            Dim Bild As String = Pfad & r("ARART").ToString & _BildTyp
            If File.Exists(Bild) Then
                ' The loaded image is copied into a new Bitmap and then disposed. This releases
                ' the file, which Image.FromFile keeps open while the image is alive.
                Using img As Image = Image.FromFile(nativ(Bild))
                    imlArtikel.Images.Add(New Bitmap(img))
                End Using
            Else
                ' An article without a picture file gets the placeholder image, so every item
                ' still has an image at its own index.
                imlArtikel.Images.Add(My.Resources.NoFoto)
            End If
            ' The item's image is the one just added, at Count - 1. The item text is the article
            ' number, which lvwArtikel_DoubleClick turns back into an Integer.
            Dim item As ListViewItem = lvwArtikel.Items.Add(r("ARART").ToString, imlArtikel.Images.Count - 1)
            item.ToolTipText = r("ARNAME").ToString.Trim
        Next
        lvwArtikel.EndUpdate()
        lvwArtikel.Visible = True
        lvwArtikel.BringToFront()
        Me.Cursor = Cursors.Default

        ' The series window is refreshed only while it is open and an article is current. It
        ' receives the same filter as the list.
        If ExtSERIE IsNot Nothing AndAlso ART <> 0 Then ExtSERIE.showArtikel(SAI, PBR, ART, Filter)
    End Sub

    Public Sub lvwArtikel_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvwArtikel.DoubleClick
        ' Display mode is read-only, so a double-click orders nothing there. Without a selected
        ' item there is also nothing to take over.
        If VWModus = "DSP" OrElse lvwArtikel.SelectedItems.Count = 0 Then Exit Sub
        ' Only the first selected item is ordered, passed as a one-element array.
        uebernehmen_Artikel({CInt(lvwArtikel.SelectedItems(0).Text)})
    End Sub

    Public Sub lvwArtikel_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lvwArtikel.MouseMove
        ' GetItemAt returns Nothing over empty space, and that clears the tooltip.
        Dim item As ListViewItem = lvwArtikel.GetItemAt(e.X, e.Y)
        If item Is Nothing Then
            C1SuperTooltip1.SetToolTip(lvwArtikel, Nothing)
        Else
            ' The tooltip shows the article number in bold, its name and a small picture. The
            ' picture is looked up with the first two characters of the season text and the first
            ' character of the brand text.
            C1SuperTooltip1.SetToolTip(lvwArtikel, "<b>" & item.Text & "</b> " & item.ToolTipText & "<br />" & getArtikelbildKlein(cbxSAI.Text.Substring(0, 2), cbxPBR.Text.Substring(0, 1), item.Text))
        End If
    End Sub

    ''' <summary>A click on the empty article header or the splitter closes the article list.</summary>
    Public Sub PanelPosKopf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PanelPosKopf.Click, SplitContainer.Click
        ' The list is only hidden. Its items remain until the next link click refills them.
        lvwArtikel.Visible = False
    End Sub
#End Region

#Region "Artikel hinzufügen"
    Public Sub btnArtikelsuche_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArtikelsuche.Click
        Dim x As New frmArtikelsuche
        x.FIR = cbxFIR
        ' The search form is preset with the order's company, season, brand, billing country,
        ' price list, currency and delivery window.
        x.SAI = CInt(Val(cbxSAI.Text))
        x.PBR = CInt(Val(cbxPBR.Text))
        x.PLLND = K_rchlnd.Text.Trim
        x.PLPRL = K_PRL
        x.PLWAE = K_WAE
        x.Lieferzeit_VON = K_kdwdatvon.Value.Date
        x.Lieferzeit_BIS = K_kdwdatbis.Value.Date
        x.ShowDialog()
        Dim Artikel As New List(Of Integer)
        ' The chosen articles are read from x.ART after the dialog closes, whatever button closed
        ' it. This must happen before the form is disposed.
        For Each a As Object In x.ART
            Artikel.Add(CInt(a))
        Next
        x.Dispose()
        uebernehmen_Artikel(Artikel)
    End Sub

    ''' <summary>The right mouse button offers loading and saving the article list.</summary>
    Public Sub btnArtikelsuche_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnArtikelsuche.MouseDown
        If e.Button = MouseButtons.Right Then menListen.Show(btnArtikelsuche, e.Location)
    End Sub

    ''' <summary>"F": left adds flyer 1, right flyer 2. "T": left adds the top 10, right the NOS articles.</summary>
    Public Sub btnFlyer_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnFlyer.MouseDown
        If VWModus = "DSP" Then Exit Sub
        If btnFlyer.Text = "F" Then
            add_Flyer(If(e.Button = MouseButtons.Right, 2, 1))
        ElseIf e.Button = MouseButtons.Right Then
            add_NOS()
        Else
            add_TOP()
        End If
        ' After any addition the position sort is refreshed. It is passed the article number shown
        ' in P_ART, or 0 when that field is empty.
        cbxBSTsort_refresh(If(P_ART.Text = "", 0, CInt(Val(P_ART.Text))))
        changeFlyer2Top()
    End Sub

    Public Sub KEY_tvwArtikel(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' Only article nodes react, which sit below a group node. Top-level group nodes and an
        ' empty selection are ignored.
        If tvwArtikel.SelectedNode Is Nothing OrElse tvwArtikel.SelectedNode.Parent Is Nothing Then Exit Sub
        If e.KeyCode = Keys.Delete AndAlso VWModus <> "DSP" Then
            ' The node's Tag holds the article number that is removed from the order.
            delete_Artikel(CInt(tvwArtikel.SelectedNode.Tag))
            e.Handled = True
        ElseIf e.KeyCode = Keys.Enter Then
            fgAuf.Focus()
            e.Handled = True
        End If
    End Sub

    Public Sub cbxBSTSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxBSTSort.SelectedIndexChanged
        If dsBestellung Is Nothing Then Exit Sub
        AnwendungsSettings.cbxBSTSort = cbxBSTSort.SelectedIndex
        cbxBSTsort_refresh(If(P_ART.Text = "", 0, CInt(Val(P_ART.Text))))
    End Sub

    Public Sub menListeSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menListeSave.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The file gets one article number per line, in "pos" order of the current header rows.
        ' menListeLoad_Click reads this format back.
        File.WriteAllLines(SaveFileDialog1.FileName, New DataView(dsBestellung.ARTKOPF, "", "pos", DataViewRowState.CurrentRows).Cast(Of DataRowView).Select(Function(r) r("art").ToString).ToArray)
    End Sub

    Public Sub menListeLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menListeLoad.Click
        If VWModus = "DSP" OrElse OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Each line's leading number becomes an article. Lines whose value is not positive are
        ' skipped, so the lines "12345", "" and "abc" give only 12345.
        uebernehmen_Artikel(File.ReadAllLines(OpenFileDialog1.FileName).Where(Function(z) Val(z) > 0).Select(Function(z) CInt(Val(z))).ToList)
    End Sub

    Public Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click, btnDown.Click, btn360_Next.ItemClick, btn360_Prev.ItemClick
        ' The article nodes of all groups are collected into one list in display order, so
        ' stepping crosses from one group into the next.
        Dim Knoten As New List(Of TreeNode)
        For Each Gruppe As TreeNode In tvwArtikel.Nodes
            Knoten.AddRange(Gruppe.Nodes.Cast(Of TreeNode))
        Next
        If Knoten.Count = 0 Then Exit Sub
        ' A selected group node or no selection gives -1. Next then moves to index 0; Up moves to
        ' -2, which wraps to the last article.
        Dim i As Integer = Knoten.IndexOf(tvwArtikel.SelectedNode)
        If sender Is btnUp OrElse sender Is btn360_Prev Then i -= 1 Else i += 1
        ' Stepping before the first article goes to the last one, and stepping past the last goes
        ' to the first.
        If i < 0 Then i = Knoten.Count - 1
        If i >= Knoten.Count Then i = 0
        tvwArtikel.SelectedNode = Knoten(i)
    End Sub

    Public Sub btnRotate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRotate.Click
        If pbxBild.Image Is Nothing Then Exit Sub
        ' A copy is rotated, so each click turns the shown picture a further 90 degrees clockwise.
        ' The picture file itself is not changed.
        Dim Bild As New Bitmap(pbxBild.Image)
        Bild.RotateFlip(RotateFlipType.Rotate90FlipNone)
        pbxBild.Image = Bild
    End Sub

    ''' <summary>Enlarges the article picture over the grid; show_Artikel puts it back.</summary>
    Public Sub pbxBild_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pbxBild.MouseEnter
        ' PicResize stays set while the picture is enlarged. Repeated enter events therefore
        ' cannot overwrite the saved size and location.
        If PicResize OrElse pbxBild.Image Is Nothing Then Exit Sub
        PicSize = pbxBild.Size : PicLocation = pbxBild.Location : PicResize = True
        ' The height fills the panel below the picture's top, less 5 pixels. The width keeps the
        ' aspect ratio, and Max(1, ...) avoids dividing by zero. For example, a 400x600 image with
        ' h = 300 gives w = 200.
        Dim h As Integer = SplitContainer.Panel2.ClientSize.Height - pbxBild.Top - 5
        Dim w As Integer = CInt(h * pbxBild.Image.Width / System.Math.Max(1, pbxBild.Image.Height))
        pbxBild.SizeMode = PictureBoxSizeMode.Zoom
        ' The right edge stays where the small picture's right edge was, so the picture grows to
        ' the left. The left edge is clamped at 0.
        pbxBild.Bounds = New Rectangle(System.Math.Max(0, PicLocation.X + PicSize.Width - w), pbxBild.Top, w, h)
        pbxBild.BringToFront()
    End Sub
#End Region

#Region "360 Grad und Serie"
    Public Sub btn360_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btn360.MouseDown
        If e.Button = MouseButtons.Right Then
            ' The right button only opens the view menu; it does not open or refresh the window.
            zeige_Menue(btn360, e.Location, btn360_Front, btn360_Left, btn360_Right, btn360_Rear, btn360_Side, btn360_Rotate, btn360_ZoomIn, btn360_ZoomOut, btn360_Prev, btn360_Next)
            Exit Sub
        End If
        ' The window is created once and then reused. Ext360_Closed resets the field, so the next
        ' click after closing creates a new window.
        If Ext360 Is Nothing Then
            Ext360 = New frmBild360
            Ext360.Show()
        End If
        Ext360.showArtikel(SAI, PBR, ART)
        Ext360.BringToFront()
    End Sub

    Public Sub btnSerie_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnSerie.MouseDown
        If e.Button = MouseButtons.Right Then
            zeige_Menue(btnSerie, e.Location, btnSerie_Prev, btnSerie_Next, btnKaufen)
            Exit Sub
        End If
        ' The series window follows the same create-once rule as the 360 window. Here the filter
        ' is empty, so it shows the plain series.
        If ExtSERIE Is Nothing Then
            ExtSERIE = New frmSerie
            ExtSERIE.Show()
        End If
        ExtSERIE.showArtikel(SAI, PBR, ART, "")
        ExtSERIE.BringToFront()
    End Sub

    ''' <summary>The radial menu of a button: its bar items as a pop-up menu at the mouse.</summary>
    Private Sub zeige_Menue(ByVal ctl As Control, ByVal p As Point, ByVal ParamArray items() As DevExpress.XtraBars.BarButtonItem)
        Dim m As New ContextMenuStrip
        For Each i As DevExpress.XtraBars.BarButtonItem In items
            Dim b As DevExpress.XtraBars.BarButtonItem = i
            ' b is a fresh variable in each pass, so each menu entry's lambda clicks its own bar
            ' item. The caption is translated through sprache.
            m.Items.Add(sprache(b.Caption), Nothing, Sub() b.PerformClick())
        Next
        m.Show(ctl, p)
    End Sub

    Public Sub btn360_Ansicht_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn360_Front.ItemClick, btn360_Left.ItemClick, btn360_Right.ItemClick,
            btn360_Rear.ItemClick, btn360_Side.ItemClick, btn360_Rotate.ItemClick, btn360_ZoomIn.ItemClick, btn360_ZoomOut.ItemClick
        ' If the window is closed, it is first opened with a simulated left click, so it exists
        ' before the view is set.
        If Ext360 Is Nothing Then btn360_MouseDown(btn360, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' The view name is the item name without its prefix, so btn360_Left gives "Left".
        Ext360.setAnsicht(e.Item.Name.Replace("btn360_", ""))
    End Sub

    Public Sub btnSerie_NP_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSerie_Next.ItemClick, btnSerie_Prev.ItemClick
        If ExtSERIE Is Nothing Then btnSerie_MouseDown(btnSerie, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' Stepping starts from the article the series window is showing, not from the order's
        ' current article.
        ExtSERIE.showArtikel(ExtSERIE.showSAI, ExtSERIE.showPBR, ExtSERIE.get_Serien_Artikel(ExtSERIE.showART, If(e.Item Is btnSerie_Next, "NEXT", "PREV")))
    End Sub

    ''' <summary>Buys the article shown in the series window.</summary>
    Public Sub btnKaufen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaufen.ItemClick
        ' With the series window open, its own buy handler runs. Otherwise the current article is
        ' taken over directly.
        If ExtSERIE IsNot Nothing Then ExtSERIE.btnSerie_Kauf_Click(ExtSERIE, EventArgs.Empty) Else ExtSERIE_btnSerieKaufClick(ART)
    End Sub

    ''' <summary>An article bought in the series window becomes a position of the order.</summary>
    Public Sub ExtSERIE_btnSerieKaufClick(ByVal intART As Integer) Handles ExtSERIE.btnSerieKaufClick
        ' Calls in display mode, or with article number 0, are ignored.
        If VWModus = "DSP" OrElse intART = 0 Then Exit Sub
        uebernehmen_Artikel({intART})
    End Sub

    Public Sub ExtSERIE_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles ExtSERIE.Closed
        ' The reference is dropped so that the next click creates a new window instead of using
        ' the closed one.
        ExtSERIE = Nothing
    End Sub

    Public Sub Ext360_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Ext360.Closed
        Ext360 = Nothing
    End Sub
#End Region

#Region "Informationen"
    Public Sub btnARTInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnARTInfo.Click
        If P_ART.Text = "" Then Exit Sub
        ' A customer number of 0 makes the note dialog open for the article, not for a customer.
        Dim x As New frmNote With {.FIR = _FIR, .KDN = 0, .SAI = SAI, .ART = CInt(P_ART.Text)}
        x.ShowDialog()
        Dim txt As String = "", tip As String = "", img As Image = Nothing
        ' After the dialog closes, the button's icon, text and tooltip are reloaded, so changes
        ' made in the note show at once.
        get_NoteInfo(_FIR, 0, SAI, CInt(P_ART.Text), txt, tip, img)
        btnARTInfo.BackgroundImage = img : btnARTInfo.Text = txt
        C1SuperTooltip3.SetToolTip(btnARTInfo, tip)
    End Sub

    Public Sub btnKDNInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKDNInfo.Click
        ' Val gives 0 for empty or non-numeric text, and then no note is opened.
        If Val(K_KDN.Text) = 0 Then Exit Sub
        Dim x As New frmNote With {.FIR = _FIR, .KDN = CInt(Val(K_KDN.Text)), .SAI = 0, .ART = 0}
        x.ShowDialog()
        ' Calling the text-changed handler reloads the customer note icon, text and tooltip after
        ' editing.
        K_kdn_TextChanged(K_KDN, EventArgs.Empty)
    End Sub

    ''' <summary>Size and cup distribution of the order by product group.</summary>
    Public Sub btnBSTStatistik_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBSTStatistik.Click
        ' FinishEditing commits a cell still being edited before save_ArtGrid runs and ARTPOS is
        ' read.
        fgAuf.FinishEditing()
        save_ArtGrid()
        Dim x As New frmBestellStatistik
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid = x.dgStatistik
        ' The grid starts with one header row and two columns, for group and cup.
        ' add_fgStatistik_col appends one column per size.
        fg.Cols.Count = 2 : fg.Rows.Count = 1
        fg(0, 0) = sprache("Produktgruppe") : fg(0, 1) = sprache("Cup")
        For Each p As dsBestellung.ARTPOSRow In dsBestellung.ARTPOS
            ' The group name comes from the header row of the same article. It is empty if there
            ' is no header row.
            Dim k As DataRow() = dsBestellung.ARTKOPF.Select("art=" & p.art.ToString)
            Dim Gruppe As String = If(k.Length > 0, k(0)("pgbez").ToString.Trim, "")
            ' Each position has fifteen quantity and size pairs, menge01 to menge15 and groesse01
            ' to groesse15. Zero quantities are skipped, so unused sizes get no column.
            For i As Integer = 1 To 15
                Dim Menge As Decimal = CDec(p("menge" & i.ToString("00")))
                If Menge = 0 Then Continue For
                Dim c As Integer = add_fgStatistik_col(p("groesse" & i.ToString("00")).ToString.Trim, fg)
                Dim r As Integer = add_fgStatistik_row(Gruppe, p("cup").ToString.Trim, fg)
                ' Val treats an empty cell as 0, so sums build up. For example, quantities 3 and 2
                ' for the same group, cup and size give 5.
                fg(r, c) = Val(fg(r, c)) + Menge
            Next
        Next
        x.ShowDialog()
    End Sub

    Public Sub btnLBUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLBUpdate.Click
        If P_ART.Text = "" Then Exit Sub
        Schalter_LB_Sofort = True
        load_Lagerbestand(SAI, FIR, PBR, KOL, CInt(P_ART.Text), VAR)
        ' The tooltip shows the stock timestamp, or "-" when no stock data has been loaded.
        C1SuperTooltip1.SetToolTip(btnLBUpdate, sprache("Lagerbestand") & " " & sprache("Stand") & " " & If(LAGBEST_AKTDAT = Nothing, "-", LAGBEST_AKTDAT.ToString("dd.MM.yy HH:mm")))
    End Sub

    ''' <summary>Hovering shows the free (Sofort) or scheduled (Termin) stock of every colour and size.</summary>
    Public Sub btnLB_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles btnLBSofort.MouseEnter, btnLBTermin.MouseEnter
        If P_ART.Text = "" Then Exit Sub
        ' The scheduled-stock columns reach index 18 + 46 = 64. With fewer than 65 columns they
        ' are not loaded yet, so they are fetched first.
        If fgAuf.Cols.Count < 65 Then load_Lagerbestand(SAI, FIR, PBR, KOL, CInt(P_ART.Text), VAR)
        ' These are the same hidden-column offsets the grid's stock tooltip uses: 31 for immediate
        ' stock and 46 for scheduled stock.
        Dim Versatz As Integer = If(sender Is btnLBSofort, 31, 46)
        Dim html As String = "<table><tr><td><b>" & sprache(If(sender Is btnLBSofort, "Sofortbestand", "Terminbestand")) & "</b></td>"
        For c As Integer = 4 To 18
            ' Size labels come from row 1. Hidden size columns are skipped in both the header and
            ' the rows, so the table columns line up.
            If fgAuf.Cols(c).Visible Then html &= "<td style='text-align:right'><b>" & CStr(fgAuf(1, c)) & "</b></td>"
        Next
        html &= "</tr>"
        For r As Integer = 2 To fgAuf.Rows.Count - 1
            ' Each grid row is labelled from columns 0 and 3. Nothing in column 3 becomes an empty
            ' string.
            html &= "<tr><td>" & CStr(fgAuf(r, 0)) & " " & CStr(If(fgAuf(r, 3), "")) & "</td>"
            For c As Integer = 4 To 18
                If fgAuf.Cols(c).Visible Then html &= "<td style='text-align:right'>" & Val(fgAuf(r, c + Versatz)).ToString & "</td>"
            Next
            html &= "</tr>"
        Next
        C1SuperTooltip1.SetToolTip(CType(sender, Control), html & "</table>")
    End Sub

    Public Sub btnLB_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnLBSofort.MouseLeave, btnLBTermin.MouseLeave
        C1SuperTooltip1.SetToolTip(CType(sender, Control), Nothing)
    End Sub

    Public Sub lblB2B_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblB2B.MouseMove
        ' The last date is shown only when its year is above 1, which excludes an unset default
        ' date.
        C1SuperTooltip1.SetToolTip(lblB2B, "B2B: " & If(K_B2B, sprache("Ja"), sprache("Nein")) & "<br />" & sprache("Anzahl") & ": " & K_B2B_Anz.ToString &
                                   If(K_B2B_LastDat.Year > 1, "<br />" & sprache("zuletzt") & ": " & K_B2B_LastDat.ToShortDateString, ""))
    End Sub

    Public Sub K_mail_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles K_mail.LinkClicked, K_mail2.LinkClicked, K_KDRCHEMAIL.LinkClicked
        Dim Adresse As String = CType(sender, LinkLabel).Text.Trim
        ' An empty label does nothing. Errors from starting the mail program are shown in a
        ' message box.
        If Adresse = "" Then Exit Sub
        Try
            start_Process("mailto:" & Adresse, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.SystemModal, sprache("Fehler"))
        End Try
    End Sub
#End Region

#Region "Kopf und Ende"
    Public Sub K_kdwdatvon_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles K_kdwdatvon.ValueChanged
        ' If the end date falls before the start date, it is set to one month after the start,
        ' minus one day. For example, a start of 15.03 gives an end of 14.04.
        If K_kdwdatbis.Value < K_kdwdatvon.Value Then K_kdwdatbis.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, K_kdwdatvon.Value))
        set_Titel()
    End Sub

    ''' <summary>Shows the last delivery day including the 12 days of post-delivery.</summary>
    Public Sub cbxNachlif_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxNachlif.CheckedChanged
        ' The shown date is the delivery end plus 12 days, so 20.05 gives 01.06. It is computed
        ' when the checkbox changes.
        C1SuperTooltip1.SetToolTip(cbxNachlif, If(cbxNachlif.Checked, sprache("bis") & " " & K_kdwdatbis.Value.AddDays(12).ToShortDateString, Nothing))
    End Sub

    ''' <summary>The additional details (closed delivery, valuta) show only while checked.</summary>
    Public Sub K_Zusatz_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles K_Zusatz.CheckedChanged
        For Each c As Control In New Control() {K_gAuslieferung, cbxValdat, K_valdat, cbxValtage, K_valtage}
            c.Visible = K_Zusatz.Checked
        Next
    End Sub

    Public Sub K_Werbung_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles K_Werbung.CheckedChanged
        ' The advertising list is loaded only on the first check, while the table is still empty.
        If K_Werbung.Checked AndAlso DsBestellung1.Werbung.Count = 0 Then fill_Werbung()
        dgWerbung.Visible = K_Werbung.Checked
    End Sub

    ''' <summary>A double-click on an advertising row adds one piece.</summary>
    Public Sub vwWerbung_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles vwWerbung.DoubleClick
        If VWModus = "DSP" OrElse vwWerbung.FocusedRowHandle < 0 Then Exit Sub
        Dim r As DataRow = vwWerbung.GetDataRow(vwWerbung.FocusedRowHandle)
        ' Each double-click raises the row's quantity by exactly one.
        If r IsNot Nothing Then r("MNG") = CDec(r("MNG")) + 1
    End Sub

    Public Sub K_valtage_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles K_valtage.Leave
        Dim Tage As Double = Val(K_valtage.Text)
        ' Values outside 0 to 999 are reset to 0. CInt then rounds to the nearest whole number,
        ' with halves to even, so 30.6 becomes 31 and 30.5 becomes 30.
        If Tage < 0 OrElse Tage > 999 Then Tage = 0
        K_valtage.Text = CInt(Tage).ToString
    End Sub
#End Region

End Class
End Namespace
