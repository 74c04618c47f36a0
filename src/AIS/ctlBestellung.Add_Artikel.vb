Imports System.Data.SqlClient
Imports System.IO

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    ''' <summary>Lines of the customer note read into rtbHinweis; sizes grpHinweis.</summary>
    Dim IDX As Integer
    ''' <summary>Quantities per size label of the row copied by a double-click on column 3 of fgAuf.</summary>
    Dim dicMEMMng As New Dictionary(Of String, Integer)

#Region "Kunde"
    ''' <summary>Shows a caption of the customer header only where its field has content.</summary>
    Public Sub K_Bezeichnung_showhide()
        ' Each caption follows its field: a field holding only blanks counts as empty and hides
        ' its caption.
        lblRechnungsanschrift.Visible = (K_rchnam.Text.Trim <> "")
        lblVersandadresse.Visible = (K_VSA_Nam.Text.Trim <> "")
        lblAnsprechpartner.Visible = (K_Ansprech.Text.Trim <> "")
        ' Dashes are removed first, so a phone field holding only separators such as "--" still
        ' hides the caption.
        lblTelefon.Visible = (K_Tel.Text.Replace("-", "").Trim <> "")
        lblVbn.Visible = (K_VBN.Text.Trim <> "")
        lblWWW.Visible = (K_www.Text.Trim <> "")
        ' The one mail caption stays visible while any of the three mail fields has content.
        lblMail.Visible = (K_mail.Text.Trim <> "" OrElse K_mail2.Text.Trim <> "" OrElse K_KDRCHEMAIL.Text.Trim <> "")
    End Sub

    ''' <summary>
    ''' Price list and currency of the customer for the product area (K_PRL, K_WAE). A new customer
    ''' (KDN 0) or one without the area gets the price list the country refers to. True when none
    ''' could be determined.
    ''' </summary>
    Public Function get_Preisliste(ByVal FIR As Integer, ByVal KDN As Integer, ByVal PBR As Integer, ByVal LND As String) As Boolean
        ' gefunden records whether K_PRL and K_WAE have been set; the function returns its
        ' negation, so callers get True when no price list was found.
        Dim gefunden As Boolean = False
        ' The command runs on the shared connection _sqlcon, which must already be open, and is
        ' reused for both queries.
        Dim cmd As New SqlCommand("", _sqlcon)
        Dim rdr As SqlDataReader = Nothing
        Try
            ' KDN 0 skips the customer lookup, so the price list then comes only from the country
            ' reference.
            If KDN <> 0 Then
                cmd.CommandText = "select KPPRL,KPWAE from KUNDEN_PBR where KPFIR=@FIR and KPKDN=@KDN and KPPBR=@PBR"
                cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = FIR
                cmd.Parameters.Add("@KDN", SqlDbType.Int).Value = KDN
                cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = PBR
                rdr = cmd.ExecuteReader
                ' A customer row whose price list is NULL counts as not found, which leaves the
                ' choice to the country query below.
                If rdr.Read AndAlso Not rdr.IsDBNull(0) Then
                    K_PRL = CInt(rdr(0))
                    K_WAE = If(rdr.IsDBNull(1), "", rdr.GetString(1).Trim)
                    gefunden = True
                End If
                rdr.Close()
            End If
            ' The country query runs even after a customer hit because K_REFLND and K_REFPRL come
            ' only from it; TOP 1 with order by PRPRL takes the lowest price list when the country
            ' has several.
            cmd.CommandText = "select TOP 1 PRPRL,PRWAE,PRREFLND,PRREFPRL from PREISLISTENREFERENZ where PRFIR=@FIR and PRPBR=@PBR and PRLND=@LND order by PRPRL"
            ' The parameters are rebuilt, so the second statement gets only @FIR, @PBR and @LND.
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = FIR
            cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = PBR
            ' If(LND, "") turns Nothing into an empty country before Trim.
            cmd.Parameters.Add("@LND", SqlDbType.VarChar).Value = If(LND, "").Trim
            rdr = cmd.ExecuteReader
            ' Without a reference row for the country, K_REFLND and K_REFPRL keep the values they
            ' already held.
            If rdr.Read Then
                If Not gefunden Then
                    K_PRL = CInt(rdr("PRPRL"))
                    K_WAE = rdr("PRWAE").ToString.Trim
                    gefunden = True
                End If
                K_REFLND = rdr("PRREFLND").ToString.Trim
                K_REFPRL = CInt(rdr("PRREFPRL"))
            End If
        Catch ex As Exception
            ' Any database error is reported as "not found" (True), although K_PRL and K_WAE may
            ' already have been set by the first query.
            gefunden = False
        Finally
            ' Closing in Finally also covers a failure while the second reader is open.
            If rdr IsNot Nothing Then rdr.Close()
            cmd.Dispose()
        End Try
        Return Not gefunden
    End Function
#End Region

#Region "Artikel und Positionen"
    ''' <summary>
    ''' Adds article ART of the selected season and brand to ARTKOPF (variant 1) with its colour and
    ''' size rows. False when the article does not exist there.
    ''' </summary>
    Public Function Add_Artikel(ByVal ART As Integer, Optional ByVal EANwert As Decimal = 0) As Boolean
        Dim t As New DataTable
        ' Add_Artikel uses its own connection from _connect rather than the shared _sqlcon.
        Using con As New SqlConnection(_connect)
            con.Open()
            ' strSQL_ArtikelMerkmale is a comma-separated list of feature columns; the same list
            ' is split further down to fill the matching row columns.
            Dim cmd As New SqlCommand("select ARSAI,ARFIR,ARPBR,ARKOL,ARMAR,ARART,ARVAR,ARPGR,PGBEZ,ARNAME,ARKATSEITE,ARMATZUS,ARLIEFDATVON,ARLIEFDATBIS,ARBEZ,ARQUAL1,ARQUAL2,ARQUAL3,ARSER,ARSCHNITT,ARSCHNITT2,ARRANGVAR1,ARPRDEND," & strSQL_ArtikelMerkmale &
                                      " from Artikel left join Produktgruppe on ARPGR=PGPGR where ARFIR=@FIR and ARSAI=@SAI and ARPBR=@PBR and ARART=@ART and ARVAR=1", con)
            cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = cbxFIR
            ' Season and brand are read from the combo text with Val; non-numeric text gives 0, so
            ' no row is found.
            cmd.Parameters.Add("@SAI", SqlDbType.Int).Value = Val(cbxSAI.Text)
            cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = Val(cbxPBR.Text)
            cmd.Parameters.Add("@ART", SqlDbType.Int).Value = ART
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(t)
        End Using
        ' No row means the article has no variant 1 in this firm, season and brand.
        If t.Rows.Count = 0 Then Return False
        Dim r As DataRow = t.Rows(0)

        ' These fields are the input of Add_ArtPOS, so they must be set before the call at the end
        ' of this function; NULL columns fall back to the given defaults.
        SAI = Wert(r, "ARSAI", 0) : FIR = Wert(r, "ARFIR", 0) : PBR = Wert(r, "ARPBR", 0) : KOL = Wert(r, "ARKOL", 0)
        Me.ART = Wert(r, "ARART", 0) : VAR = Wert(r, "ARVAR", 1) : MAR = Wert(r, "ARMAR", 0) : PGR = Wert(r, "ARPGR", 0)
        EAN = EANwert
        ' BSTPos counts articles added to the order; POS keeps the entry order that the sort mode
        ' "pos" uses.
        BSTPos += 1 : POS = BSTPos

        ' AddNew creates a pending row in the view's table, filled column by column below.
        Dim newRow As DataRowView = dvkopf_ean.AddNew
        newRow("ean") = EAN : newRow("fir") = FIR : newRow("sai") = SAI : newRow("kol") = KOL : newRow("MAR") = MAR : newRow("pbr") = PBR
        newRow("art") = Me.ART : newRow("var") = VAR : newRow("pos") = POS : newRow("pgr") = PGR
        newRow("pgbez") = CStr(Wert(r, "PGBEZ", "")).TrimEnd
        newRow("ser") = Wert(r, "ARSER", 0)
        newRow("schnitt") = CStr(Wert(r, "ARSCHNITT", "")).TrimEnd
        newRow("schnitt2") = CStr(Wert(r, "ARSCHNITT2", "")).TrimEnd
        newRow("name") = CStr(Wert(r, "ARNAME", "")).TrimEnd
        newRow("katseite") = Wert(r, "ARKATSEITE", 0)
        newRow("Rang") = Wert(r, "ARRANGVAR1", 0)
        newRow("Qual1") = CStr(Wert(r, "ARQUAL1", "")).TrimEnd
        newRow("Qual2") = CStr(Wert(r, "ARQUAL2", "")).TrimEnd
        newRow("Qual3") = CStr(Wert(r, "ARQUAL3", "")).TrimEnd
        newRow("matzus") = CStr(Wert(r, "ARMATZUS", "")).TrimEnd
        ' Missing delivery dates become Date.MinValue, because cbxBSTsort_refresh converts
        ' liefdatvon with CDate and would fail on NULL.
        newRow("liefdatvon") = Wert(r, "ARLIEFDATVON", Date.MinValue)
        newRow("liefdatbis") = Wert(r, "ARLIEFDATBIS", Date.MinValue)
        newRow("PRDEND") = CBool(Wert(r, "ARPRDEND", False))
        ' The feature columns are the article columns without their "AR" prefix; ARHBUKZ is the
        ' waistband code HBU.
        For Each Merkmal As String In strSQL_ArtikelMerkmale.Split(","c)
            If Merkmal = "ARHBUKZ" Then
                newRow("hbu") = CStr(Wert(r, Merkmal, "")).Trim
            Else
                ' Substring(2) drops the "AR" prefix; each of these features is stored as a
                ' Boolean, with NULL read as False.
                newRow(Merkmal.Substring(2)) = CBool(Wert(r, Merkmal, False))
            End If
        Next
        ' liefset 0 means no delivery set; sort mode 5 shows such articles under "Lieferset -".
        newRow("liefset") = 0
        newRow("ArtBSTTXT") = ""
        ' EndEdit commits the pending row to the table behind the view.
        newRow.EndEdit()

        ' Add_ArtPOS reads the fields set above and creates the colour and size rows.
        Add_ArtPOS()
        Return True
    End Function

    ''' <summary>The column value, or the default for NULL.</summary>
    Private Function Wert(ByVal r As DataRow, ByVal Spalte As String, ByVal Standard As Object) As Object
        ' IsNull also matches DBNull, so the type of the result is the default's type on NULL and
        ' the column's type otherwise; callers convert it.
        If r.IsNull(Spalte) Then Return Standard
        Return r(Spalte)
    End Function

    ''' <summary>
    ''' Creates the ARTPOS rows (one per colour and cup) of the article in the fields SAI, FIR, PBR,
    ''' KOL, ART and VAR: size labels (four spaces where a size does not exist), quantities 0 and
    ''' the list prices of the customer's price list.
    ''' </summary>
    Public Sub Add_ArtPOS()
        Dim farben As New DataTable, groessen As New DataTable, tabellen As New DataTable
        ' Preis stays 0 when no list price exists for either price list.
        Dim Preis As Decimal = 0
        Using con As New SqlConnection(_connect)
            con.Open()
            Dim cmd As New SqlCommand("select AFFARBE,FBBEZ from ARTIKELFARBE left join FARBE on AFFARBE=FBFARBE where AFSAI=@SAI and AFFIR=@FIR and AFPBR=@PBR and AFART=@ART and AFVAR=@VAR order by AFFARBE", con)
            cmd.Parameters.Add("@SAI", SqlDbType.Int).Value = SAI
            cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = FIR
            cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = PBR
            cmd.Parameters.Add("@ART", SqlDbType.Int).Value = ART
            cmd.Parameters.Add("@VAR", SqlDbType.Int).Value = VAR
            ' Colours ordered by AFFARBE fix the order of the ARTPOS rows created below.
            Call New SqlDataAdapter(cmd).Fill(farben)
            ' Only CommandText changes; the five parameters stay on the command and serve this
            ' query too.
            cmd.CommandText = "select AGCUP,AGGROESSE01,AGGROESSE02,AGGROESSE03,AGGROESSE04,AGGROESSE05,AGGROESSE06,AGGROESSE07,AGGROESSE08,AGGROESSE09,AGGROESSE10,AGGROESSE11,AGGROESSE12,AGGROESSE13,AGGROESSE14,AGGROESSE15 from ARTIKELGROESSE where AGSAI=@SAI and AGFIR=@FIR and AGPBR=@PBR and AGART=@ART and AGVAR=@VAR order by AGCUP"
            Call New SqlDataAdapter(cmd).Fill(groessen)
            ' Size tables of firm and brand, in GTGROTAB order, so the lowest matching table
            ' number is chosen below.
            cmd.CommandText = "select GTGROTAB,GTGROESS01,GTGROESS02,GTGROESS03,GTGROESS04,GTGROESS05,GTGROESS06,GTGROESS07,GTGROESS08,GTGROESS09,GTGROESS10,GTGROESS11,GTGROESS12,GTGROESS13,GTGROESS14,GTGROESS15 from GROESSENTABELLE where GTFIR=@FIR and GTPBR=@PBR order by GTGROTAB"
            Call New SqlDataAdapter(cmd).Fill(tabellen)
            ' The list price of the customer's price list, else of the list its country refers to.
            cmd.CommandText = "select PLLP01 from PREISLISTE_AIS where PLSAI=@SAI and PLFIR=@FIR and PLPBR=@PBR and PLART=@ART and PLVAR=@VAR and PLLND=@LND and PLWAE=@WAE and PLPRL=@PRL"
            ' The country comes from the invoice address field K_rchlnd; the currency and price
            ' list come from get_Preisliste.
            cmd.Parameters.Add("@LND", SqlDbType.VarChar).Value = K_rchlnd.Text.Trim
            cmd.Parameters.Add("@WAE", SqlDbType.VarChar).Value = If(K_WAE, "").Trim
            cmd.Parameters.Add("@PRL", SqlDbType.Int).Value = K_PRL
            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' matches.
            Dim v As Object = cmd.ExecuteScalar
            ' The reference country and list are tried only when there is no price and
            ' get_Preisliste found a reference; the customer's currency @WAE stays the same.
            If (v Is Nothing OrElse IsDBNull(v)) AndAlso Not String.IsNullOrEmpty(K_REFLND) Then
                cmd.Parameters("@LND").Value = K_REFLND
                cmd.Parameters("@PRL").Value = K_REFPRL
                v = cmd.ExecuteScalar
            End If
            ' A single list price PLLP01 applies to every existing size of the article.
            If v IsNot Nothing AndAlso Not IsDBNull(v) Then Preis = CDec(v)
        End Using
        ' An article without size rows gets one empty row, so each colour still yields one ARTPOS
        ' row, with every size blank.
        If groessen.Rows.Count = 0 Then groessen.Rows.Add(groessen.NewRow)

        ' One ARTPOS row per colour and cup: 3 colours and 2 cups give 6 rows.
        For Each f As DataRow In farben.Rows
            For Each g As DataRow In groessen.Rows
                ' The size table whose labels are the article's sizes with this cup (75 and B: 75B).
                Dim GroTab As Integer = 0
                For Each t As DataRow In tabellen.Rows
                    ' Column i in both tables is size slot i (column 0 holds AGCUP or GTGROTAB);
                    ' empty article slots match anything, so for the empty row added above the
                    ' first table matches, and GroTab stays 0 when no table fits.
                    If Enumerable.Range(1, 15).All(Function(i) g.IsNull(i) OrElse g(i).ToString.Trim = "" OrElse t(i).ToString.Trim = g(i).ToString.Trim & g("AGCUP").ToString.Trim) Then GroTab = CInt(t("GTGROTAB")) : Exit For
                Next
                ' fbbez and cup are set by column name; the other columns use the typed
                ' properties.
                Dim r As dsBestellung.ARTPOSRow = dsBestellung.ARTPOS.NewARTPOSRow
                r.fir = FIR : r.sai = SAI : r.kol = KOL : r.pbr = PBR : r.art = ART : r.var = VAR
                r.farbe = CInt(f("AFFARBE"))
                r("fbbez") = If(f.IsNull("FBBEZ"), "", f("FBBEZ").ToString.Trim)
                r.grotab = GroTab
                ' An empty cup is stored as a single space.
                r("cup") = If(g.IsNull("AGCUP") OrElse g("AGCUP").ToString.Trim = "", " ", g("AGCUP").ToString.Trim)
                For i As Integer = 1 To 15
                    Dim Groesse As String = If(g.IsNull(i), "", g(i).ToString.Trim)
                    If Groesse = "" Then
                        ' Four spaces mark a missing size, and its list price is 0.
                        r("groesse" & i.ToString("00")) = "    "
                        r("lp" & i.ToString("00")) = 0D
                    Else
                        r("groesse" & i.ToString("00")) = Groesse
                        r("lp" & i.ToString("00")) = Preis
                    End If
                    ' Every size starts with quantity 0 until it is entered in the grid or
                    ' scanned.
                    r("menge" & i.ToString("00")) = 0D
                Next
                dsBestellung.ARTPOS.AddARTPOSRow(r)
            Next
        Next
    End Sub

    ''' <summary>Group caption of an article in the tree for the sort mode chosen in cbxBSTSort.</summary>
    Public Function get_TreeviewGruppentext(ByVal sort As String, ByVal POS As Integer, ByVal PGBEZ As String, ByVal KatSeite As Integer,
                                            ByVal LIEFDATVON As Date, ByVal LIEFDATBIS As Date, ByVal LIEFSET As String, ByVal SER As Integer) As String
        ' The mode is the position of the text sort in cbxBSTSort.Items; index 0 and any text not
        ' in the list give the caption "Artikel".
        Select Case cbxBSTSort.Items.IndexOf(sort)
            Case 1
                ' Mode 1 gives every article the same caption, so all of them fall into one group.
                Return sprache("Bestellposition")
            Case 2
                ' The product group name is translated through sprache; an empty name uses the
                ' generic caption.
                Return If(PGBEZ.Trim = "", sprache("Produktgruppe"), sprache(PGBEZ.Trim))
            Case 3
                Return sprache("Katalogseite") & " " & KatSeite.ToString
            Case 4
                ' Both dates are shown as day.month.year, so articles share a group only when both
                ' delivery dates are equal.
                Return sprache("Liefertermin") & " " & LIEFDATVON.ToString("dd.MM.yyyy") & " - " & LIEFDATBIS.ToString("dd.MM.yyyy")
            Case 5
                ' Val turns the set text into a number; 0 and non-numeric text both give
                ' "Lieferset -".
                If Val(LIEFSET) = 0 Then Return sprache("Lieferset") & " -"
                Return "Set " & Val(LIEFSET).ToString
            Case 6
                Dim Serie As String = CStr(getDIC(dicSER, SER, False))
                ' An empty lookup result in dicSER shows the series number; otherwise the name is
                ' translated with sprache_SER.
                Return If(Serie = "", sprache("Serie") & " " & SER.ToString, sprache_SER(Serie))
            Case Else
                Return sprache("Artikel")
        End Select
    End Function

    ''' <summary>Adds article ART under the group node groupText (created when missing).</summary>
    Public Sub Add_Treeview(ByVal ART As Integer, ByVal groupText As String)
        Dim Gruppe As TreeNode = Nothing
        ' Groups are matched by exact caption among the top-level nodes only.
        For Each n As TreeNode In tvwArtikel.Nodes
            If n.Text = groupText Then Gruppe = n : Exit For
        Next
        If Gruppe Is Nothing Then
            Gruppe = tvwArtikel.Nodes.Add(groupText)
            Gruppe.ImageIndex = 0 : Gruppe.SelectedImageIndex = 0
        End If
        ' The node shows the article number; Tag keeps it as an Integer for Haken_setzen and
        ' cbxBSTsort_refresh.
        Dim node As TreeNode = Gruppe.Nodes.Add(ART.ToString)
        node.Tag = ART
        ' Image 0 is the plain article, 1 the selected one and 2 the ticked one set by
        ' Haken_setzen.
        node.ImageIndex = 0 : node.SelectedImageIndex = 1
    End Sub

    ''' <summary>Ticks every article with an ordered quantity, and a group once all its articles are ticked.</summary>
    Public Sub Haken_setzen()
        ' kalk_Bestellung fills three values by reference; only the second (Menge) is used here,
        ' the other two go to dummy.
        Dim Menge As Decimal, dummy As Decimal
        For Each Gruppe As TreeNode In tvwArtikel.Nodes
            ' A group without articles is never ticked.
            Dim alle As Boolean = Gruppe.Nodes.Count > 0
            For Each node As TreeNode In Gruppe.Nodes
                kalk_Bestellung(dummy, Menge, dummy, CInt(node.Tag))
                node.ImageIndex = If(Menge > 0, 2, 0)
                ' A single article without quantity keeps its group unticked.
                If Menge = 0 Then alle = False
            Next
            ' The group's selected image follows its state, while an article keeps image 1 when
            ' selected.
            Gruppe.ImageIndex = If(alle, 2, 0) : Gruppe.SelectedImageIndex = Gruppe.ImageIndex
            Gruppe.ForeColor = If(alle, Color.Green, Color.Black)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the article tree from ARTKOPF in the order of the sort mode, then shows article ART
    ''' (0 = none).
    ''' </summary>
    Public Sub cbxBSTsort_refresh(ByVal ART As Integer)
        ' The pending cell edit is finished and the grid saved first, so quantities of the shown
        ' article are kept before the tree is rebuilt.
        fgAuf.FinishEditing()
        save_ArtGrid()
        hide_Artikel()

        Dim Reihenfolge As String
        ' The sort expressions follow the same mode numbers as get_TreeviewGruppentext, here taken
        ' from SelectedIndex.
        Select Case cbxBSTSort.SelectedIndex
            Case 1 : Reihenfolge = "pos"
            Case 2 : Reihenfolge = "pgr, art"
            Case 3 : Reihenfolge = "katseite, art"
            Case 4 : Reihenfolge = "liefdatvon, art"
            Case 5 : Reihenfolge = "liefset, art"
            Case 6 : Reihenfolge = "ser, art"
            Case Else : Reihenfolge = "art"
        End Select

        ' BeginUpdate stops repainting while all nodes are cleared and added again.
        tvwArtikel.BeginUpdate()
        tvwArtikel.Nodes.Clear()
        ' Groups are created in the order of their first article in this sort, since Add_Treeview
        ' appends new groups at the end.
        For Each r As DataRowView In New DataView(dsBestellung.ARTKOPF, "", Reihenfolge, DataViewRowState.CurrentRows)
            ' liefdatbis may be NULL and becomes Date.MinValue; liefdatvon is always filled by
            ' Add_Artikel.
            Add_Treeview(CInt(r("art")), get_TreeviewGruppentext(cbxBSTSort.Text, CInt(r("pos")), r("pgbez").ToString.TrimEnd, CInt(r("katseite")),
                                                                CDate(r("liefdatvon")), If(IsDBNull(r("liefdatbis")), Date.MinValue, CDate(r("liefdatbis"))), r("liefset").ToString, CInt(r("ser"))))
        Next
        tvwArtikel.ExpandAll()
        tvwArtikel.EndUpdate()
        ' Ticks are set only after the tree is complete, since Haken_setzen walks the existing
        ' nodes.
        Haken_setzen()

        ' Articles sit one level below the groups, so both levels are searched.
        If ART <> 0 Then
            For Each Gruppe As TreeNode In tvwArtikel.Nodes
                For Each node As TreeNode In Gruppe.Nodes
                    If CInt(node.Tag) = ART Then
                        tvwArtikel.SelectedNode = node
                        ' A tree without a window handle (its tab not shown yet) raises no AfterSelect.
                        If P_ART.Text <> ART.ToString Then tvwArtikel_AfterSelect(tvwArtikel, New TreeViewEventArgs(node, TreeViewAction.Unknown))
                        Exit Sub
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>Takes articles over as positions of the order and shows the first one.</summary>
    Public Sub uebernehmen_Artikel(ByVal Artikel As IEnumerable(Of Integer))
        ' erster keeps the first article that is already ordered or could be added; articles not
        ' found are skipped without a message.
        Dim erster As Integer = 0
        For Each a As Integer In Artikel
            ' OrElse calls Add_Artikel only when the article is not yet in dvkopf_art, so an
            ' article is never added twice.
            If dvkopf_art.Find(a) >= 0 OrElse Add_Artikel(a) Then
                If erster = 0 Then erster = a
            End If
        Next
        ' The tree is rebuilt once, after all articles are added.
        If erster <> 0 Then cbxBSTsort_refresh(erster)
    End Sub

    ''' <summary>
    ''' Scanned EAN: adds the article when it is not yet ordered and one piece of its colour and size.
    ''' A plain article number adds the article.
    ''' </summary>
    Public Sub verarbeiten_txtScan()
        Dim Eingabe As String = txtScan.Text.Trim
        ' The field is cleared before any check, so the next scan starts empty even when this
        ' input is rejected.
        txtScan.Text = ""
        If Not IsNumeric(Eingabe) Then Exit Sub

        ' Up to seven digits is an article number; longer input is treated as an EAN, e.g. "4711"
        ' adds article 4711 while a 13-digit code is looked up.
        If Eingabe.Length <= 7 Then
            ' The message appears only when the article is neither ordered nor found for this
            ' season.
            If dvkopf_art.Find(CInt(Eingabe)) < 0 AndAlso Not Add_Artikel(CInt(Eingabe)) Then
                MsgBox(sprache("Artikel") & " " & Eingabe & ": " & sprache("MSG051: Für die ausgewählte Saison existieren keine Daten"), MsgBoxStyle.SystemModal, sprache("Fehler"))
                Exit Sub
            End If
            cbxBSTsort_refresh(CInt(Eingabe))
            Exit Sub
        End If

        Dim ScanART As Integer = 0, ScanFarbe As Integer = 0, GroCup As String = ""
        Using con As New SqlConnection(_connect)
            con.Open()
            Dim cmd As New SqlCommand("select ARART,AEFARBE,AEGROCUP from ARTIKELEAN join ARTIKEL on AEARTKEY=ARARTKEY where AEEAN=@EAN and ARFIR=@FIR and ARSAI=@SAI and ARPBR=@PBR", con)
            cmd.Parameters.Add("@EAN", SqlDbType.VarChar).Value = Eingabe
            cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = cbxFIR
            cmd.Parameters.Add("@SAI", SqlDbType.Int).Value = Val(cbxSAI.Text)
            cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = Val(cbxPBR.Text)
            Dim rdr As SqlDataReader = cmd.ExecuteReader
            If rdr.Read Then
                ' Only the first matching EAN row is used.
                ScanART = CInt(rdr("ARART")) : ScanFarbe = CInt(rdr("AEFARBE")) : GroCup = rdr("AEGROCUP").ToString.Trim
            End If
            rdr.Close()
        End Using
        If ScanART = 0 Then
            MsgBox("EAN " & Eingabe & ": " & sprache("MSG051: Für die ausgewählte Saison existieren keine Daten"), MsgBoxStyle.SystemModal, sprache("Fehler"))
            Exit Sub
        End If

        ' The grid is saved first, so the scanned piece is added to what is already entered.
        fgAuf.FinishEditing()
        save_ArtGrid()
        hide_Artikel()
        ' The EAN is stored in the new ARTKOPF row; an article already ordered keeps its row and
        ' only gets the piece.
        If dvkopf_art.Find(ScanART) < 0 AndAlso Not Add_Artikel(ScanART, CDec(Eingabe)) Then Exit Sub
        ' All cup rows of the article's colour are checked for the size.
        For Each r As dsBestellung.ARTPOSRow In dsBestellung.ARTPOS.Select("art=" & ScanART.ToString & " and farbe=" & ScanFarbe.ToString)
            For i As Integer = 1 To 15
                ' The label is size plus cup, the form of AEGROCUP: size 75 with cup B gives
                ' "75B", and a row without cup (stored as " ") compares the size alone.
                If r("groesse" & i.ToString("00")).ToString.Trim & r("cup").ToString.Trim = GroCup Then
                    r("menge" & i.ToString("00")) = CDec(r("menge" & i.ToString("00"))) + Menge
                End If
            Next
        Next
        ' The refresh shows the scanned article, so the grid displays the raised quantity.
        cbxBSTsort_refresh(ScanART)
    End Sub

    ''' <summary>Arranges grid, picture, stock buttons and article list around the grid's size.</summary>
    Public Sub AnzeigeElementeOptimieren()
        ' The stock buttons sit 5 pixels below the grid.
        Dim y As Integer = fgAuf.Top + fgAuf.Height + 5
        btnLBSofort.Top = y : btnLBTermin.Top = y : btnLBUpdate.Top = y
        ' While PicResize is set, the picture keeps its position.
        If Not PicResize Then pbxBild.Left = fgAuf.Left + fgAuf.Width + 10
        Dim x As Integer = pbxBild.Left
        ' The picture buttons are laid out left to right below the picture, 4 pixels apart.
        For Each b As Control In New Control() {btn360, btnSerie, btnUp, btnDown, btnRotate}
            b.Left = x : b.Top = pbxBild.Top + pbxBild.Height + 5 : x += b.Width + 4
        Next
        lvwArtikel.Top = y + btnLBSofort.Height + 5
        ' The article list is at least 200 wide and 100 high, even when less room is left.
        lvwArtikel.Width = System.Math.Max(200, pbxBild.Left - lvwArtikel.Left - 10)
        lvwArtikel.Height = System.Math.Max(100, SplitContainer.Panel2.ClientSize.Height - lvwArtikel.Top - 5)
    End Sub

    ''' <summary>
    ''' Stock of the shown article: the free quantity in the hidden grid columns 35-49 and the
    ''' scheduled quantity in 50-64 (size column + 31 / + 46), read by the grid's tooltip.
    ''' </summary>
    Public Sub load_Lagerbestand(ByVal SAI As Integer, ByVal FIR As Integer, ByVal PBR As Integer, ByVal KOL As Integer, ByVal ART As Integer, ByVal VAR As Integer)
        Dim t As New DataTable
        ' The stock query runs on the shared, already open connection _sqlcon.
        Dim cmd As New SqlCommand("select ABFARBE,ABGROESSE,ABCUP,ABFREIEMNG,ABTERMINMNG,ABAKTDAT from ARTIKELBESTAND where ABSAI=@SAI and ABFIR=@FIR and ABPBR=@PBR and ABART=@ART and ABVAR=@VAR", _sqlcon)
        cmd.Parameters.Add("@SAI", SqlDbType.Int).Value = SAI
        cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = FIR
        cmd.Parameters.Add("@PBR", SqlDbType.Int).Value = PBR
        cmd.Parameters.Add("@ART", SqlDbType.Int).Value = ART
        cmd.Parameters.Add("@VAR", SqlDbType.Int).Value = VAR
        Call New SqlDataAdapter(cmd).Fill(t)

        ' The handler is removed so writing the hidden stock cells does not run fgAuf_CellChanged;
        ' it is added again at the end.
        RemoveHandler fgAuf.CellChanged, AddressOf fgAuf_CellChanged
        ' The grid must reach column 64 for the scheduled quantities.
        If fgAuf.Cols.Count < 65 Then fgAuf.Cols.Count = 65
        For c As Integer = 35 To 64
            fgAuf.Cols(c).Visible = False
        Next
        LAGBEST_AKTDAT = Nothing
        ' Grid row 1 holds the size labels in columns 4-18, column 1 the colour and column 3 the
        ' cup; size column 4 stores its free quantity in 35 and its scheduled quantity in 50.
        For r As Integer = 2 To fgAuf.Rows.Count - 1
            For c As Integer = 4 To 18
                ' Both values are reset first, so sizes without a stock row show 0.
                fgAuf(r, c + 31) = 0 : fgAuf(r, c + 46) = 0
                ' A column without a size label has no stock to look up.
                If fgAuf(1, c) Is Nothing Then Continue For
                ' Val of the colour cell builds the filter, so only stock rows of this row's
                ' colour are compared.
                For Each b As DataRow In t.Select("ABFARBE=" & Val(fgAuf(r, 1)).ToString)
                    If b("ABGROESSE").ToString.Trim = fgAuf(1, c).ToString.Trim AndAlso b("ABCUP").ToString.Trim = CStr(If(fgAuf(r, 3), "")).Trim Then
                        fgAuf(r, c + 31) = If(IsDBNull(b("ABFREIEMNG")), 0, CInt(b("ABFREIEMNG")))
                        fgAuf(r, c + 46) = If(IsDBNull(b("ABTERMINMNG")), 0, CInt(b("ABTERMINMNG")))
                        ' LAGBEST_AKTDAT, reset above, ends up with the latest ABAKTDAT of all
                        ' matched stock rows.
                        If Not IsDBNull(b("ABAKTDAT")) AndAlso CDate(b("ABAKTDAT")) > LAGBEST_AKTDAT Then LAGBEST_AKTDAT = CDate(b("ABAKTDAT"))
                    End If
                Next
            Next
        Next
        AddHandler fgAuf.CellChanged, AddressOf fgAuf_CellChanged
    End Sub
#End Region

#Region "Werbung"
    ''' <summary>Advertising material of the season (product group _PGR_Werbung) for the grid dgWerbung.</summary>
    Public Sub fill_Werbung()
        ' The table is cleared first, so repeated calls do not duplicate the material.
        DsBestellung1.Werbung.Clear()
        Dim t As New DataTable
        ' Only variant 1 and articles not locked with 'J' are listed, across all brands of the
        ' season.
        Dim cmd As New SqlCommand("select ARFIR,ARSAI,ARKOL,ARPBR,ARPGR,ARART,ARVAR,ARMAC,MABEZ,ARBEZ,ARNAME,ARLIEFDATVON from ARTIKEL left join MARKE on ARMAR=MAMAR where ARFIR=@FIR and ARSAI=@SAI and ARPGR=@PGR and ARVAR=1 and ARSPERRKZ<>'J' order by ARART", _sqlcon)
        cmd.Parameters.Add("@FIR", SqlDbType.Int).Value = cbxFIR
        cmd.Parameters.Add("@SAI", SqlDbType.Int).Value = Val(cbxSAI.Text)
        cmd.Parameters.Add("@PGR", SqlDbType.Int).Value = _PGR_Werbung
        Call New SqlDataAdapter(cmd).Fill(t)
        For Each a As DataRow In t.Rows
            Dim w As DataRow = DsBestellung1.Werbung.NewRow
            w("FIR") = a("ARFIR") : w("SAI") = a("ARSAI") : w("KOL") = a("ARKOL").ToString : w("PBR") = a("ARPBR") : w("PGR") = a("ARPGR")
            w("ART") = a("ARART") : w("VAR") = a("ARVAR") : w("ARMAC") = a("ARMAC").ToString : w("MAKUR") = a("MABEZ").ToString.Trim
            w("BEZ") = a("ARBEZ").ToString.Trim : w("ARNAME") = a("ARNAME").ToString.Trim
            ' Every advertising item gets colour 0 and size table 1.
            w("FARBE") = 0 : w("GROTAB") = 1
            ' A missing delivery date is replaced by today.
            w("LIEFDATVON") = If(IsDBNull(a("ARLIEFDATVON")), Today, a("ARLIEFDATVON"))
            ' Price and quantity start at 0 for entry in dgWerbung.
            w("PRS") = 0D : w("MNG") = 0D
            DsBestellung1.Werbung.Rows.Add(w)
        Next
    End Sub
#End Region

End Class
End Namespace
