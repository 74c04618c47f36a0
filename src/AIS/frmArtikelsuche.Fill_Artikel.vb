' Implements an article search form: the visible filters and the search text are combined into one
' SQL WHERE clause, and the matching articles are shown as thumbnails in lvwArtikel. Each ribbon
' group holds its part of the filter as a SQL fragment in its Tag, and Fill_Artikel joins all set
' Tags with " and ". The form reruns Fill_Artikel whenever a filter, the sort order or the
' delivery-date checkbox changes. Closing through Übernehmen stores the chosen article numbers in
' ART, while Abbrechen leaves ART empty.
Imports System.Data.SqlClient

Namespace AIS
Partial Public Class frmArtikelsuche
    Inherits Form

    ''' <summary>
    ''' Set_sprache runs first, so its plain caption on Me.Text is replaced by the longer title
    ''' built on the next line.
    ''' </summary>
    Public Sub FrmArtikelsuche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Set_sprache()

        ' The title joins the translated word for article search, the uppercased dictionary text
        ' for PBR, the season SAI and the delivery window Lieferzeit_VON to Lieferzeit_BIS, all
        ' separated by spaces and dashes.
        Me.Text = Spracheinstellungen.sprache("Artikelsuche") + " " + AISUtils.getDIC(AISUtils.dicPBR, PBR, False).ToUpper + " - " + Spracheinstellungen.sprache("Saison") + " " + SAI.ToString + " - " + Spracheinstellungen.sprache("Liefertermin") + " " + Lieferzeit_VON.ToShortDateString + " " + Spracheinstellungen.sprache("bis") + " " + Lieferzeit_BIS.ToShortDateString

        ' Index 0 selects the first sort entry; if this raises SelectedIndexChanged, Fill_Artikel
        ' runs here.
        cbxSORT.SelectedIndex = 0

        ' One command on _sqlcon is created per load and reused by every later Fill_Artikel call.
        sqlcmd = New SqlCommand() : sqlcmd.Connection = _sqlcon

        ' ART starts empty on each load; the Übernehmen button fills it and the Abbrechen button
        ' clears it before closing.
        ART.Clear() : dsKunden = New dsKunden

        lblAnzahl.Text = ""

        ' The whole grpAlle group is hidden for any user whose Windows name does not begin with
        ' that domain prefix.
        If Not My.User.Name.ToUpper.StartsWith("WELLAREL\") Then grpAlle.Visible = False
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Sets every caption on the form through Spracheinstellungen.sprache, and some captions are
    ''' built from two translated words joined by a space.
    ''' </summary>
    Public Sub Set_sprache()
        Me.Text = Spracheinstellungen.sprache("Artikelsuche")
        AL.Label = Spracheinstellungen.sprache("Suche")
        cbxSORT.Label = Spracheinstellungen.sprache("Sortierung")

        ' The checkbox caption shows the start date, Lieferzeit_VON, because Fill_Artikel filters
        ' on that date when it is checked.
        cbxLIT.Text = Spracheinstellungen.sprache("Liefertermin") & " " & Spracheinstellungen.sprache("ab") & " " & Lieferzeit_VON.ToShortDateString
        btnFilterReset.Text = Spracheinstellungen.sprache("Filter") & " " & Spracheinstellungen.sprache("zurücksetzen")
        btnUebernehmen.Text = Spracheinstellungen.sprache("Übernehmen")
        btnAbbrechen.Text = Spracheinstellungen.sprache("Abbrechen")
        btnMarkieren.Text = Spracheinstellungen.sprache("Markierung umkehren")

        tabAllgemein.Text = Spracheinstellungen.sprache("Allgemein")
        grpMAR.Text = Spracheinstellungen.sprache("Marke")

        grpPGR.Text = Spracheinstellungen.sprache("Gruppe")
        btnBikini.Text = Spracheinstellungen.sprache("Bikini")
        btnTankini.Text = Spracheinstellungen.sprache("Tankini")
        btnAnzug.Text = Spracheinstellungen.sprache("Anzug")
        btnEZT_Oberteil.Text = Spracheinstellungen.sprache("Oberteil")
        btnEZT_Hose.Text = Spracheinstellungen.sprache("Hose")
        btnStrand.Text = Spracheinstellungen.sprache("Strand")
        btnHerren.Text = Spracheinstellungen.sprache("Herren")
        btnKinder.Text = Spracheinstellungen.sprache("Kinder")

        grpSpezial.Text = Spracheinstellungen.sprache("Spezial")
        btnBEA.Text = Spracheinstellungen.sprache("BeautyformF")
        btnCorsage12.Text = Spracheinstellungen.sprache("1/2 Corsage")
        btnVFU.Text = Spracheinstellungen.sprache("Ungefüttert")

        grpSIZ.Text = Spracheinstellungen.sprache("Größe")

        grpCUP.Text = Spracheinstellungen.sprache("CUP")

        grpCOL.Text = Spracheinstellungen.sprache("Farbe")
        btnColBlack.Text = Spracheinstellungen.sprache("schwarz")
        btnColYellow.Text = Spracheinstellungen.sprache("Gelb")
        btnColGreen.Text = Spracheinstellungen.sprache("Grün")
        btnColWhite.Text = Spracheinstellungen.sprache("weiss")
        btnColBrown.Text = Spracheinstellungen.sprache("Braun")
        btnColTurquoise.Text = Spracheinstellungen.sprache("Türkis")
        btnColBlue.Text = Spracheinstellungen.sprache("Blau")
        btnColRed.Text = Spracheinstellungen.sprache("Rot")
        btnColMulti.Text = Spracheinstellungen.sprache("Multi")

        grpOptik.Text = Spracheinstellungen.sprache("Optik")
        btnOPT_Titel.Text = Spracheinstellungen.sprache("Titel")
        btnOPT_Uni.Text = Spracheinstellungen.sprache("Uni")
        btnOPT_Bunt.Text = Spracheinstellungen.sprache("Bunt")
        btnOPT_SW.Text = Spracheinstellungen.sprache("s/weiss")
        btnOPT_Streifen.Text = Spracheinstellungen.sprache("Streifen")   ' Striping
        btnOPT_Tupfen.Text = Spracheinstellungen.sprache("Tupfen")
        btnOPT_Karo.Text = Spracheinstellungen.sprache("Karo")
        btnOPT_Blumen.Text = Spracheinstellungen.sprache("Blumen")
        btnOPT_Allover.Text = Spracheinstellungen.sprache("Allover")   ' Allover
        btnOPT_Animal.Text = Spracheinstellungen.sprache("Animal")   ' Animalprint
        btnOPT_Maritim.Text = Spracheinstellungen.sprache("Maritim")   ' Nautic
        btnOPT_Paisley.Text = Spracheinstellungen.sprache("Paisley")

        grpLIT.Text = Spracheinstellungen.sprache("Lieferung")
        btnLITsofort.Text = Spracheinstellungen.sprache("Sofort")
        btnLIT7.Text = "7 " & Spracheinstellungen.sprache("Tage")
        btnLIT14.Text = "14 " & Spracheinstellungen.sprache("Tage")

        grpQualitaet.Text = Spracheinstellungen.sprache("Qualität")
        btnQuaChlorresistent.Text = Spracheinstellungen.sprache("Chlorresistent")
        btnQuaViskose.Text = Spracheinstellungen.sprache("Viskose")
        btnQuaBaumwolle.Text = Spracheinstellungen.sprache("Baumwolle")

        tabMerkmale.Text = Spracheinstellungen.sprache("Merkmale")
        grpSchnitt.Text = Spracheinstellungen.sprache("Schnitt")
        btnBAN.Text = Spracheinstellungen.sprache("Bandeau")
        btnBLA.Text = Spracheinstellungen.sprache("Blenden")
        btnBUS.Text = Spracheinstellungen.sprache("Bustier")
        btnSOE.Text = Spracheinstellungen.sprache("Schößchen")
        btnTRI.Text = Spracheinstellungen.sprache("Triangel")
        btnWEN.Text = Spracheinstellungen.sprache("Wendbar")

        grpSchale.Text = Spracheinstellungen.sprache("Schalen")
        btnSCLmit.Text = Spracheinstellungen.sprache("mit") & " " & Spracheinstellungen.sprache("Schalen")
        btnSCLohne.Text = Spracheinstellungen.sprache("ohne") & " " & Spracheinstellungen.sprache("Schalen")
        btnHSC.Text = Spracheinstellungen.sprache("herausnehmbar")
        btnPUP.Text = Spracheinstellungen.sprache("Push Up")

        grpBuegel.Text = Spracheinstellungen.sprache("Bügel")
        btnBUEmit.Text = Spracheinstellungen.sprache("mit") & " " & Spracheinstellungen.sprache("Bügel")
        btnBUEohne.Text = Spracheinstellungen.sprache("ohne") & " " & Spracheinstellungen.sprache("Bügel")
        btnIBU.Text = Spracheinstellungen.sprache("Innenbügel")

        grpStuetze.Text = Spracheinstellungen.sprache("Stütze")
        btnHST.Text = Spracheinstellungen.sprache("Petticoat/Tüll")
        btnSTU.Text = Spracheinstellungen.sprache("Futterstütze")
        btnSST.Text = Spracheinstellungen.sprache("Softstütze")

        grpTraeger.Text = Spracheinstellungen.sprache("Träger")
        btnTWA.Text = Spracheinstellungen.sprache("mitwachsend")
        btnTRV.Text = Spracheinstellungen.sprache("verstellbar")
        btnTAB.Text = Spracheinstellungen.sprache("abnehmbar")
        btnTAU.Text = Spracheinstellungen.sprache("aushakbar")
        btnKMV.Text = Spracheinstellungen.sprache("Komfort VS")

        grpHose.Text = Spracheinstellungen.sprache("Hose")
        btnHUE.Text = Spracheinstellungen.sprache("Hüfthose")
        btnTSL.Text = Spracheinstellungen.sprache("Taillienslip")
        btnVSH_VSA.Text = Spracheinstellungen.sprache("verstellbar")

        grpHoehe.Text = Spracheinstellungen.sprache("Höhe")
        btnHBUschmal.Text = Spracheinstellungen.sprache("schmal")
        btnHBUnormal.Text = Spracheinstellungen.sprache("normal")
        btnHBUbreit.Text = Spracheinstellungen.sprache("breit")

        grpRuecken.Text = Spracheinstellungen.sprache("Rücken")
        btnHRU.Text = Spracheinstellungen.sprache("hoher")
        btnTRU.Text = Spracheinstellungen.sprache("tiefer")
        btnKRU.Text = Spracheinstellungen.sprache("Kreuz")
        btnSRU.Text = Spracheinstellungen.sprache("Sport")
    End Sub

    ''' <summary>
    ''' Rebuilds the WHERE clause from the search text and the group Tags, runs the query and
    ''' refills the image list and the list view in the same order, so item n uses image n.
    ''' </summary>
    Public Sub Fill_Artikel()

        lblAnzahl.Text = ""

        ' sqlItems is cleared because it is a shared field, so fragments from the previous run
        ' would otherwise remain.
        sqlItems.Clear()

        If Not String.IsNullOrEmpty(AL.Text) Then
            ' The search text matches as a substring of the article number or, without regard to
            ' case, of the name; doubling single quotes keeps the text inside the SQL literal.
            sqlItems.Add("(ARART like '%" & AL.Text.Trim.Replace("'", "''") & "%' or upper(ARNAME) like '%" & AL.Text.Trim.ToUpper.Replace("'", "''") & "%')")
        End If

        ' Any group whose Tag is set adds its fragment; Clear_RibbonGroup sets the Tag back to
        ' Nothing.
        For Each ribbonTab As Object In C1Ribbon1.Tabs
            For Each grp As Object In ribbonTab.Groups
                If Not IsNothing(grp.Tag) Then
                    sqlItems.Add(grp.Tag)
                End If
            Next
        Next
        ' Example: search text 12 plus grpKOL set to (ARMAC=1) gives "(ARART like '%12%' or
        ' upper(ARNAME) like '%12%') and (ARMAC=1)".
        SQL_Filter = String.Join(" and ", sqlItems)

        ' If there is no search text and no group filter, the list is emptied and no query runs,
        ' so an unfiltered search never loads the whole range.
        If String.IsNullOrEmpty(SQL_Filter) Then
            imlArtikel.Images.Clear() : lvwArtikel.Items.Clear()
            Exit Sub
        End If

        ' DISTINCT is needed because the optional joins below can return one row per size, colour
        ' or stock entry of the same article.
        sqlcmd.CommandText = "select distinct ARART,ARRANGVAR1,ARNAME from Artikel "
        ' Each join is added only when the filter text names a column or table from it, which
        ' keeps the query small when those filters are not used.
        If SQL_Filter.Contains("ArtikelBestand.") Then
            sqlcmd.CommandText &= "left join ArtikelBestand on ABARTKEY=ARARTKEY "
        End If
        If SQL_Filter.Contains("AGCUP") OrElse SQL_Filter.Contains("AGGROESSE") Then
            sqlcmd.CommandText &= "left join ArtikelGroesse on AGARTKEY=ARARTKEY "
        End If
        If SQL_Filter.Contains("AFFARBE") Then
            sqlcmd.CommandText &= "left join ArtikelFarbe on AFARTKEY=ARARTKEY "
        End If

        ' These base conditions always apply: the current SAI, FIR and PBR, ARVAR=1, ARSPERRKZ='N'
        ' and ARPGR below _PGR_Werbung.
        sqlcmd.CommandText &= "where ARSAI=" & SAI.ToString & " and ARFIR=" & FIR.ToString & " and ARPBR=" & PBR.ToString & " and ARVAR=1 and ARSPERRKZ='N' and ARPGR<" & _PGR_Werbung.ToString & " "
        If SQL_Filter.Trim.Length > 1 Then
            sqlcmd.CommandText &= " and " & SQL_Filter & " "
        End If

        ' Clearing the parameters first keeps @VON from being added a second time when the command
        ' is reused.
        sqlcmd.Parameters.Clear()
        ' The delivery-date limit is skipped when the query already refers to ARNOS, even if the
        ' checkbox is checked.
        If cbxLIT.Checked AndAlso sqlcmd.CommandText.IndexOf("ARNOS") = -1 Then
            sqlcmd.CommandText &= "and ARLIEFDATVON <= @VON "
            sqlcmd.Parameters.Add(New SqlParameter("@VON", SqlDbType.DateTime)).Value = Lieferzeit_VON
        End If

        ' The selected sort entry is compared by reference with the three buttons; if it matches
        ' none of them, no ORDER BY is added.
        If cbxSORT.SelectedItem Is btnSORT_ART Then
            sqlcmd.CommandText &= "order by ARART "
        ElseIf cbxSORT.SelectedItem Is btnSORT_TOP Then
            sqlcmd.CommandText &= "order by ARRANGVAR1,ARART "
        ElseIf cbxSORT.SelectedItem Is btnSORT_NAME Then
            sqlcmd.CommandText &= "order by ARNAME,ARART "
        End If

        ' Thumbnails are 160 by 220 pixels at 32-bit colour, and white is shown as transparent.
        imlArtikel.ImageSize = New Size(160, 220) : imlArtikel.ColorDepth = ColorDepth.Depth32Bit : imlArtikel.TransparentColor = Color.White
        lvwArtikel.LargeImageList = imlArtikel

        ' Image folder is _PfadBilder followed by season and PBR, e.g. SAI 5 and PBR 2 give
        ' _PfadBilder & "5\2\".
        Dim strPfad As String = _PfadBilder & SAI.ToString & "\" & PBR.ToString & "\" : Dim ATNR As Integer : Dim count As Integer = 0
        lvwArtikel.BeginUpdate()
        imlArtikel.Images.Clear() : lvwArtikel.Items.Clear()
        ' The shared reader must be closed before the command runs again; it is closed after the
        ' loop.
        reader = sqlcmd.ExecuteReader()
        While reader.Read
            ATNR = Dbget("ARART")
            ' The image is added before the item, so the image index count points to this
            ' article's thumbnail.
            imlArtikel.Images.Add(get_ImageThumb(ATNR, strPfad))
            lvwArtikel.Items.Add(ATNR.ToString, count)
            count += 1
            ' Every 25 rows the list redraws and scrolls to the newest item, e.g. at count 50 it
            ' shows Items(49), so long results appear step by step.
            If count Mod 25 = 0 Then
                lvwArtikel.EndUpdate() : lvwArtikel.Refresh() : lvwArtikel.Items(count - 1).EnsureVisible() : lvwArtikel.BeginUpdate()
            End If
        End While
        reader.Close()
        lvwArtikel.EndUpdate()
        ' The first hit is selected so that Übernehmen without any checked items still takes an
        ' article.
        If lvwArtikel.Items.Count > 0 Then
            lvwArtikel.Items(0).EnsureVisible() : lvwArtikel.Items(0).Selected = True
        End If

        ' lblAnzahl shows the number of rows read, which equals the number of items added.
        lblAnzahl.Text = count.ToString

    End Sub

    Public Sub TxtSuche_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AL.KeyPress
        If e.KeyChar = vbCr Then
            ' Enter on an empty search box does nothing, and other keys never trigger a search.
            If String.IsNullOrEmpty(sender.Text) Then Return
            Fill_Artikel()
        End If
    End Sub

    Public Sub cbxSORT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxSORT.SelectedIndexChanged
        Fill_Artikel()
    End Sub

    Public Sub LvwArtikel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwArtikel.DoubleClick
        btnUebernehmen.PerformClick()
    End Sub

    ''' <summary>
    ''' Clearing ART before closing lets the caller find no selection after a cancel.
    ''' </summary>
    Public Sub BtnAbbrechen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        ART.Clear() : Me.Close()
    End Sub

    Public Sub BtnUebernehmen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUebernehmen.Click
        ' Checked items take priority; only when none is checked does the first selected item
        ' count, and with neither ART is cleared.
        If lvwArtikel.CheckedItems.Count > 0 Then
            For Each item As ListViewItem In lvwArtikel.CheckedItems
                ART.Add(item.Text)
            Next
        Else
            If lvwArtikel.SelectedItems.Count > 0 Then
                ART.Add(lvwArtikel.SelectedItems(0).Text)
            Else
                ART.Clear()
            End If
        End If
        Me.Close()
    End Sub

    Public Sub BtnMarkieren_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMarkieren.Click
        ' Each item's check mark is flipped, so checked items become unchecked and the rest become
        ' checked.
        For Each item As Object In lvwArtikel.Items
            item.Checked = Not item.Checked
        Next
    End Sub

    ''' <summary>
    ''' Clears every group and the search text, so the following Fill_Artikel finds no filter and
    ''' empties the list.
    ''' </summary>
    Public Sub BtnFilterReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilterReset.Click
        For Each ribbonTab As Object In C1Ribbon1.Tabs
            For Each grp As Object In ribbonTab.Groups
                Clear_RibbonGroup(grp)
            Next
        Next
        AL.Text = ""
        Fill_Artikel()
    End Sub

    ''' <summary>
    ''' The group's dialog launcher acts as a clear button for that group alone; sender is passed on
    ''' as a RibbonGroup.
    ''' </summary>
    Public Sub Grp_DialogLauncherClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpPGR.DialogLauncherClick, grpSpezial.DialogLauncherClick, grpSIZ.DialogLauncherClick, grpCUP.DialogLauncherClick, grpCOL.DialogLauncherClick, grpOptik.DialogLauncherClick, grpLIT.DialogLauncherClick, grpQualitaet.DialogLauncherClick, grpSchnitt.DialogLauncherClick, grpSchale.DialogLauncherClick, grpBuegel.DialogLauncherClick, grpStuetze.DialogLauncherClick, grpTraeger.DialogLauncherClick, grpHose.DialogLauncherClick, grpHoehe.DialogLauncherClick, grpRuecken.DialogLauncherClick, grpKOL.DialogLauncherClick
        Clear_RibbonGroup(sender)
        Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Resets toggle buttons, text boxes, numeric boxes and combo boxes in the group, leaving other
    ''' item types as they are, then drops the group's Tag so Fill_Artikel ignores the group.
    ''' </summary>
    Public Sub Clear_RibbonGroup(ByVal group As C1.Win.C1Ribbon.RibbonGroup)
        For Each item As C1.Win.C1Ribbon.RibbonItem In group.Items
            If TypeOf item Is C1.Win.C1Ribbon.RibbonToggleButton Then
                CType(item, C1.Win.C1Ribbon.RibbonToggleButton).Pressed = False
            ElseIf TypeOf item Is C1.Win.C1Ribbon.RibbonTextBox Then
                CType(item, C1.Win.C1Ribbon.RibbonTextBox).Text = ""
            ElseIf TypeOf item Is C1.Win.C1Ribbon.RibbonNumericBox Then
                CType(item, C1.Win.C1Ribbon.RibbonNumericBox).ValueIsNull = True
            ElseIf TypeOf item Is C1.Win.C1Ribbon.RibbonComboBox Then
                CType(item, C1.Win.C1Ribbon.RibbonComboBox).Text = ""
                ' The combo box Tag is cleared together with its text.
                CType(item, C1.Win.C1Ribbon.RibbonComboBox).Tag = Nothing
            End If
        Next
        group.Tag = Nothing
    End Sub

    Public Sub cbxLIT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxLIT.CheckedChanged
        Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Builds grpKOL's filter from its two toggle buttons; with both pressed the Tag becomes
    ''' "(ARMAC=1 or ARMAC=0)", and with neither it is Nothing, so no ARMAC condition applies.
    ''' </summary>
    Public Sub GrpKOL_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMain.Click, btnPreview.Click

        C1Ribbon1.Refresh()

        ' lstValue and strValue are shared fields, so the list is emptied before the pressed
        ' states are collected.
        lstValue.Clear()

        If btnMain.Pressed Then lstValue.Add("ARMAC=1")
        If btnPreview.Pressed Then lstValue.Add("ARMAC=0")


        If lstValue.Count > 0 Then
            strValue = "(" & String.Join(" or ", lstValue.ToArray) & ")"
            grpKOL.Tag = strValue
        Else
            grpKOL.Tag = Nothing
        End If

        Fill_Artikel()
    End Sub

End Class
End Namespace
