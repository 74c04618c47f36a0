' Shows ordered quantities per article for a chosen season, brand filter and product group, and
' lets the user drill into one article. init fills the three filter combo boxes and attaches them
' to cbx_SelectedIndexChanged. That handler, like the sort radio buttons, rebuilds the article
' tree through fill_tvwArtikel or fill_tvwArtikel_Rang. Selecting a node runs
' tvwArtikel_AfterSelect, which fills the size/cup, colour and customer grids, derives size and
' cup totals in fill_from_GROCUP, and shows master data and picture through dspArtikel. Every
' query shares sqlcmd, reader, datenadapter and the ds dataset, and get_SQLwhere turns the current
' combo texts into the common order-line filter.
Namespace AIS
Public Class ctlS_Kollektion
    ''' <summary>
    ''' Filled by dspArtikel from the matching ARTIKEL row; sai, pbr and art also form the picture
    ''' path.
    ''' </summary>
    Public fir, sai, pbr, kol, art, var, katseite, betrieb, rang As Integer
    Public VarFilter As String
    Public VKP As Decimal
    Public EVK As Decimal
    Public firname, artname, betriebname, artbez, material, serie, dessin, schnitt, flyer, DruckInfo As String
    Public sql_where As String
    Public liefdatvon As Date, liefdatbis As Date
    ''' <summary>
    ''' Size range text built by dspArtikel for the description label; it is emptied at the start of
    ''' each build and on error.
    ''' </summary>
    Private SizeCups As String = ""

    ''' <summary>
    ''' Must run before the control is used. It creates ds and attaches the combo handlers only at
    ''' its end, so setting the first selections here (setLast_SAI, cbxPGR.SelectedIndex = 0) does
    ''' not yet rebuild the tree.
    ''' </summary>
    Public Sub init()
        set_sprache()
        cbxSAI.Items.Clear()
        Try
            ' str(SASAI,2) pads the season number to two characters, so season 5 reads " 5 - ...";
            ' later code takes the season back with Substring(0, 2) or Val, so this prefix format
            ' must stay.
            sqlcmd.CommandText = "select str(SASAI,2) + ' - ' + SABEZ as SABEZ,SASAI,SASAIKZ from SAISON2 where SASAI>=(select min(SASAIVV) from SAISON) order by SASAI desc"
            reader = sqlcmd.ExecuteReader
            Do While reader.Read
                cbxSAI.Items.Add(Dbget("SABEZ").TrimEnd)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        setLast_SAI(cbxSAI)
        cbxMAR_fill(cbxMAR, True)
        cbxPGR.Items.Clear()
        ' An entry starting with "*" is what get_SQLwhere and fill_tvwArtikel_Rang treat as no
        ' group filter.
        cbxPGR.Items.Add("* - " & sprache("Alle") & " " & sprache("Produktgruppen"))
        Try
            ' Groups come as three characters, e.g. "120 - ...". Replace turns a round hundred
            ' "100 - ..." into "1 -     ...", putting "-" at index 2, which the filter code reads
            ' as the range 100 to 199.
            sqlcmd.CommandText = "select distinct str(PGPGR,3) + ' - ' + PGBEZ as PGBEZ from  PRODUKTGRUPPE where PGPGR<" & _PGR_Werbung.ToString & " and PGBEZ<>'' order by 1"
            reader = sqlcmd.ExecuteReader
            Do While reader.Read
                cbxPGR.Items.Add(Dbget("PGBEZ").replace("00 - ", " -     ").TrimEnd)
            Loop
            reader.Close()
        Catch ex As Exception
            reader.Close()
            MsgBox(ex.Message)
        End Try
        cbxPGR.SelectedIndex = 0
        ' Fresh typed dataset; the grids bind to its tables in tvwArtikel_AfterSelect and
        ' fill_from_GROCUP.
        ds = New dsKollektion

        ' All three combos share one handler, so any filter change rebuilds the tree in the
        ' current sort mode.
        AddHandler cbxSAI.SelectedIndexChanged, AddressOf cbx_SelectedIndexChanged
        AddHandler cbxMAR.SelectedIndexChanged, AddressOf cbx_SelectedIndexChanged
        AddHandler cbxPGR.SelectedIndexChanged, AddressOf cbx_SelectedIndexChanged
    End Sub

    Public Sub set_sprache()
        gbxSortierung.Text = sprache("Sortierung")
        rdbTop.Text = sprache("Top")
        rdbRang.Text = sprache("Rang")
        rdbArtikel.Text = sprache("Artikel")
        lblArtikel.Text = sprache("Artikel")

        gbxFilter.Text = sprache("Filter")
        lblSAI.Text = sprache("Saison")
        lblPBR.Text = sprache("Marke")
        lblPGR.Text = sprache("Gruppe")

        dgCup.Columns("BEZ").Caption = sprache("Cup")
        dgCup.Columns("MNG").Caption = sprache("Menge")
        dgGroesse.Columns("BEZ").Caption = sprache("Größe")
        dgGroesse.Columns("MNG").Caption = sprache("Menge")
        dgGroesseCup.Columns("BEZ").Caption = sprache("Größe")
        dgGroesseCup.Columns("MNG").Caption = sprache("Menge")
        dgFarbe.Columns("BEZ").Caption = sprache("Farbe")
        dgFarbe.Columns("MNG").Caption = sprache("Menge")
        dgKunde.Columns("BEZ").Caption = sprache("Kunde")
        dgKunde.Columns("MNG").Caption = sprache("Menge")
    End Sub

    Public Sub Finish()

    End Sub

    Public Sub ChangeColor(ByVal Hintergrund As System.Drawing.Color)

    End Sub

    ''' <summary>
    ''' Rebuilds the tree with whichever sort radio button is checked; if none is checked nothing is
    ''' refreshed.
    ''' </summary>
    Public Sub cbx_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If rdbTop.Checked Then
            fill_tvwArtikel("TOP")
        ElseIf rdbArtikel.Checked Then
            fill_tvwArtikel("SORT")
        ElseIf rdbRang.Checked Then
            fill_tvwArtikel_Rang()
        End If
    End Sub

    Public Sub rdbArtikel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbTop.CheckedChanged, rdbArtikel.CheckedChanged, rdbRang.CheckedChanged
        ' CheckedChanged fires for the button being cleared as well as the one being set; leaving
        ' on the cleared one keeps the tree from being filled twice.
        If Not sender.Checked Then Exit Sub
        Select Case sender.name
            Case rdbTop.Name
                fill_tvwArtikel("TOP")
            Case rdbArtikel.Name
                fill_tvwArtikel("SORT")
            Case rdbRang.Name
                fill_tvwArtikel_Rang()
        End Select
    End Sub

    ''' <summary>
    ''' Lists one node per article with its summed quantity from the season's order header and line
    ''' tables, whose name prefix comes from dicSAIKZ. AfterSelect is detached while nodes are
    ''' cleared and added, so the detail grids are not queried for passing selections.
    ''' </summary>
    Public Sub fill_tvwArtikel(ByVal Modus As String)
        RemoveHandler tvwArtikel.AfterSelect, AddressOf tvwArtikel_AfterSelect
        tvwArtikel.Nodes.Clear()
        tvwArtikel.BeginUpdate()
        sqlcmd.CommandText = ""
        ' Val reads the leading number of the season text, e.g. " 5 - ..." gives 5.
        sqlcmd.CommandText &= "select APART as ART,sum(apmng) as MNG,APSAI as SAI,APPBR as PBR from " & dicSAIKZ(Val(cbxSAI.Text)) & "AUFKOPF join " & dicSAIKZ(Val(cbxSAI.Text)) & "AUFPOS on AKAUFKEY=APAUFKEY "
        sqlcmd.CommandText &= "where " + get_SQLwhere("")
        sqlcmd.CommandText &= "group by APART,APSAI,APPBR "
        ' "TOP" orders by quantity descending with article number as tie-break, "SORT" by article
        ' number; any other value adds no order by.
        If Modus = "TOP" Then
            sqlcmd.CommandText &= "order by MNG desc,ART "
        ElseIf Modus = "SORT" Then
            sqlcmd.CommandText &= "order by APART "
        End If
        Try
            reader = sqlcmd.ExecuteReader
            Do While reader.Read
                ' Node text begins with the article number, which later code cuts out as five
                ' characters. The Tag "SAI\PBR\ART", e.g. "24\1\12345", is split by
                ' tvwArtikel_MouseMove at positions 0-1, 3 and 5-9.
                tvwArtikel.Nodes.Add(Dbget("ART").ToString & "   (" + Dbget("MNG", "####,##0") + ")").Tag = Dbget("SAI").ToString & "\" + Dbget("PBR").ToString & "\" + Dbget("ART").ToString
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        tvwArtikel.EndUpdate()
        AddHandler tvwArtikel.AfterSelect, AddressOf tvwArtikel_AfterSelect
        tvwArtikel.Select()
    End Sub

    ''' <summary>
    ''' Lists articles of the selected season with a rank from 1 to 25, ordered by rank then article
    ''' number, filtered on ARTIKEL master columns rather than order lines. These nodes get no Tag,
    ''' only text.
    ''' </summary>
    Public Sub fill_tvwArtikel_Rang()
        RemoveHandler tvwArtikel.AfterSelect, AddressOf tvwArtikel_AfterSelect
        tvwArtikel.Nodes.Clear()
        tvwArtikel.BeginUpdate()
        ' Takes the season straight from the first two characters, where fill_tvwArtikel goes
        ' through Val.
        sqlcmd.CommandText = "select distinct ARART,ARRANGVAR1 from ARTIKEL where ARSAI=" & cbxSAI.Text.Substring(0, 2) & " and ARPGR<" & _PGR_Werbung.ToString & " and ARRANGVAR1 between 1 and 25 "
        If cbxMAR.Text.Substring(0, 1) <> "*" Then
            sqlcmd.CommandText &= " and ARMAR=" & cbxMAR.Text.Substring(0, 1) & " "
        End If
        If cbxPGR.Text.Substring(0, 1) <> "*" Then
            ' "1 -     ..." (a round hundred, see init) gives "ARPGR between 100 and 199"; "120 -
            ' ..." gives "ARPGR=120".
            If cbxPGR.Text.Substring(2, 1) = "-" Then
                sqlcmd.CommandText &= "and ARPGR between " + cbxPGR.Text.Substring(0, 1) + "00 and " + cbxPGR.Text.Substring(0, 1) + "99 "
            Else
                sqlcmd.CommandText &= "and ARPGR=" & cbxPGR.Text.Substring(0, 3) & " "
            End If
        End If
        sqlcmd.CommandText &= "order by ARRANGVAR1, ARART"
        Try
            reader = sqlcmd.ExecuteReader
            Do While reader.Read
                ' Text like "12345  #3"; AfterSelect reads the article number from the first five
                ' characters.
                tvwArtikel.Nodes.Add(Dbget("ARART").ToString.TrimEnd & "  #" + Dbget("ARRANGVAR1").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            reader.Close()
        End Try
        tvwArtikel.EndUpdate()
        AddHandler tvwArtikel.AfterSelect, AddressOf tvwArtikel_AfterSelect
        tvwArtikel.Select()
    End Sub

    ''' <summary>
    ''' Enter triggers the search only when exactly five characters were typed, the article width
    ''' used in node texts.
    ''' </summary>
    Public Sub txtArtikel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtArtikel.KeyPress
        If e.KeyChar = ChrW(13) Then
            If sender.Text.Length <> 5 Then Exit Sub
            txtArtikel_Positionieren()
        End If
    End Sub

    ''' <summary>
    ''' Setting the top node fires AfterSelect for it. Each top-level node's first five characters
    ''' are then compared with the text box. On a match that node is selected, loading its details,
    ''' the tree gets focus and the box is cleared; without one the top node stays selected.
    ''' </summary>
    Public Sub txtArtikel_Positionieren()
        tvwArtikel.SelectedNode = tvwArtikel.TopNode
        Dim Node As TreeNode
        For Each Node In tvwArtikel.Nodes
            If Node.Text.Substring(0, 5) = txtArtikel.Text.ToString Then
                tvwArtikel.SelectedNode = Node
                tvwArtikel.Focus()
                txtArtikel.Text = ""
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each grid query has its own Try, so one failing query does not stop the others. GroesseCup
    ''' must be filled before fill_from_GROCUP, which derives the size and cup tables from it;
    ''' dspArtikel then shows master data for the same article number.
    ''' </summary>
    Public Sub tvwArtikel_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwArtikel.AfterSelect
        Dim sai, pbr As Integer
        sai = 0 : pbr = 0
        Try
            ' get_SQLwhere("2") yields ap2-prefixed column names for aufpos2, e.g. "ap2var=1 and
            ' ap2sai=...".
            sqlcmd.CommandText = "select ap2grocup as BEZ,sum(ap2mng) as MNG,min(ap2groesse) as GRO,min(ap2cup) as CUP from " & dicSAIKZ(Val(cbxSAI.Text)) & "aufpos2 join " & dicSAIKZ(Val(cbxSAI.Text)) & "aufkopf on ap2aufkey=akaufkey where ap2art=" & tvwArtikel.SelectedNode.Text.Substring(0, 5) & " and " + get_SQLwhere("2")
            sqlcmd.CommandText &= "group by ap2grocup "
            sqlcmd.CommandText &= "order by 2 desc "
            datenadapter.SelectCommand = sqlcmd
            ds.GroesseCup.Clear()
            datenadapter.Fill(ds.GroesseCup)
            dgGroesseCup.SetDataBinding(ds, "GroesseCup", True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        fill_from_GROCUP()
        Try
            ' The left join keeps lines whose colour has no farbe row; they are grouped under a
            ' null description.
            sqlcmd.CommandText = "select fbbez as BEZ, sum(apmng) as MNG from " & dicSAIKZ(Val(cbxSAI.Text)) & "aufpos join " & dicSAIKZ(Val(cbxSAI.Text)) & "aufkopf on apaufkey=akaufkey left join farbe on apfarbe=fbfarbe where apart=" + tvwArtikel.SelectedNode.Text.Substring(0, 5) & " and " + get_SQLwhere("")
            sqlcmd.CommandText &= "group by fbbez "
            sqlcmd.CommandText &= "order by 2 desc"
            datenadapter.SelectCommand = sqlcmd
            ds.Farbe.Clear()
            datenadapter.Fill(ds.Farbe)
            dgFarbe.SetDataBinding(ds, "Farbe", True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The left join keeps orders whose customer number has no KUNDEN row, grouped under a
            ' null name.
            sqlcmd.CommandText = "select KDNAM as BEZ, sum(apmng) as MNG from " & dicSAIKZ(Val(cbxSAI.Text)) & "aufpos join " & dicSAIKZ(Val(cbxSAI.Text)) & "aufkopf on apaufkey=akaufkey left join KUNDEN on AKKDN=KDKDN where apart=" + tvwArtikel.SelectedNode.Text.Substring(0, 5) & " and " + get_SQLwhere("")
            sqlcmd.CommandText &= "group by KDNAM "
            sqlcmd.CommandText &= "order by 2 desc"
            datenadapter.SelectCommand = sqlcmd
            ds.Kunde.Clear()
            datenadapter.Fill(ds.Kunde)
            dgKunde.SetDataBinding(ds, "Kunde", True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        dspArtikel(CInt(tvwArtikel.SelectedNode.Text.Substring(0, 5)))
    End Sub

    ''' <summary>
    ''' Shows a small article picture for the node under the mouse, built from the three Tag parts;
    ''' nodes with no Tag clear the tooltip.
    ''' </summary>
    Public Sub tvwArtikel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwArtikel.MouseMove
        If tvwArtikel.GetNodeAt(e.Location) Is Nothing Then
            C1SuperTooltip.SetToolTip(Me.tvwArtikel, Nothing)
        ElseIf tvwArtikel.GetNodeAt(e.Location).Tag = "" Then
            C1SuperTooltip.SetToolTip(Me.tvwArtikel, Nothing)
        Else
            C1SuperTooltip.SetToolTip(Me.tvwArtikel, getArtikelbildKlein(tvwArtikel.GetNodeAt(e.Location).Tag.Substring(0, 2), tvwArtikel.GetNodeAt(e.Location).Tag.Substring(3, 1), tvwArtikel.GetNodeAt(e.Location).Tag.Substring(5, 5)))
        End If
    End Sub

    ''' <summary>
    ''' Loads master data for one article of the selected season into the public fields, builds
    ''' SizeCups from ARTIKELGROESSE, then sets the description label, picture and rank. If no
    ''' ARTIKEL row matches, the fields keep the previous article's values.
    ''' </summary>
    Public Sub dspArtikel(ByVal artikel As Integer)
        If cbxMAR.Text.Substring(0, 1) <> "*" Then
            sql_where = " and ARMAR=" & cbxMAR.Text.Substring(0, 1)
        Else
            sql_where = ""
        End If
        ' Several price list rows can match; order by PLLP01 desc with TOP 1 keeps the one with
        ' the highest PLLP01.
        sqlcmd.CommandText = "select TOP 1 ARSAI,ARPBR,ARKOL,ARART,ARBEZ,ARBEZ2,ARNAME,ARPGR,PGBEZ,ARKATSEITE,SEBEZ,ARDESSIN,rtrim(ARQUAL1)+' '+rtrim(ARQUAL2)+' '+rtrim(ARQUAL3) as ARQUAL,ARLIEFDATVON,ARLIEFDATBIS,PLLP01,PLVKP,ARFIR,FANAM,ARFLY,ARRANGVAR1 from ARTIKEL join PRODUKTGRUPPE on ARPGR=PGPGR left join SERIE on ARSER=SESER left join FIRMA on ARFIR=FAFIR left join PREISLISTE_AIS on PLARTKEY=ARARTKEY and PLPRL=1 and PLLND='DE' and PLWAE='EUR' where ARSAI=" & cbxSAI.Text.Substring(0, 2) & sql_where & " and ARART=" & artikel.ToString & " order by PLLP01 desc"
        datenadapter.SelectCommand = sqlcmd
        Try
            reader = sqlcmd.ExecuteReader
            If reader.Read Then
                sai = Dbget("ARSAI")
                pbr = Dbget("ARPBR")
                kol = Dbget("ARKOL")
                art = Dbget("ARART")
                artbez = sprache(Dbget("PGBEZ").TrimEnd)
                artname = Dbget("ARNAME").TrimEnd
                katseite = Dbget("ARKATSEITE")
                serie = Dbget("SEBEZ").TrimEnd
                dessin = ""
                If Dbget("ARDESSIN").TrimEnd <> "" Then dessin = sprache("Dessin") & " " & Dbget("ARDESSIN").ToString
                material = Dbget("ARQUAL").TrimEnd
                liefdatvon = Dbget("ARLIEFDATVON")
                liefdatbis = Dbget("ARLIEFDATBIS")
                VKP = Dbget("PLLP01")
                EVK = Dbget("PLVKP")
                fir = Dbget("ARFIR") : firname = fir.ToString + " - " + Dbget("FANAM").TrimEnd
                flyer = Dbget("ARFLY")
                rang = Dbget("ARRANGVAR1")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On error the display fields are blanked or zeroed; art, sai, pbr, artname and
            ' firname keep their previous values.
            artbez = ""
            katseite = 0
            serie = ""
            dessin = ""
            material = ""
            liefdatvon = Now
            liefdatbis = Now
            VKP = 0
            EVK = 0
            fir = 0
            flyer = ""
            rang = 0
        Finally
            reader.Close()
        End Try

        ' Grössen cups anzeigen 
        sql_where = ""
        ' One row per cup: column 0 is the cup, columns 1 to 15 are size slots, possibly blank.
        sqlcmd.CommandText = "SELECT agcup, aggroesse01, aggroesse02, aggroesse03, aggroesse04, aggroesse05, aggroesse06, aggroesse07, aggroesse08, aggroesse09, aggroesse10, aggroesse11, aggroesse12, aggroesse13, aggroesse14, aggroesse15 from ARTIKELGROESSE where AGSAI=" & cbxSAI.Text.Substring(0, 2) & sql_where & " and AGVAR=1 and AGART=" & artikel.ToString & " order by AGCUP"
        datenadapter.SelectCommand = sqlcmd
        SizeCups = ""
        Dim cupvon As String = ""
        Dim cupbis As String = ""
        Dim cupbezinhalt As String = ""
        ' Parallel arrays with room for ten distinct size ranges; index anzsize is the next free
        ' slot.
        Dim sizecupbez() As String = {"", "", "", "", "", "", "", "", "", ""}
        Dim sizecupmenge() As String = {"", "", "", "", "", "", "", "", "", ""}
        Dim anzsize As Integer = 0
        Dim anzcup As Integer = 0
        Try
            reader = sqlcmd.ExecuteReader
            Do While reader.Read()
                cupvon = ""
                ' Scanning forward and then backward finds the first and last non-empty size, e.g.
                ' "75" and "90" give "75-90"; a single size gives just "75".
                For i = 1 To 15 ' index startet bei 1, weil 0 die cup bezeichung ist
                    If cupvon = "" And reader.GetString(i).Trim <> "" Then
                        cupvon = reader.GetString(i).Trim
                        Exit For
                    End If
                Next i
                cupbis = ""
                For i = 15 To 1 Step -1 ' index startet bei 1, weil 0 die cup bezeichung ist
                    If cupbis = "" And reader.GetString(i).Trim <> "" Then
                        cupbis = reader.GetString(i).Trim
                        Exit For
                    End If
                Next i
                If cupvon = cupbis Then
                    cupbezinhalt = cupvon
                Else
                    cupbezinhalt = cupvon & "-" & cupbis
                End If

                ' Cups sharing a size range are merged and their letters concatenated, e.g. A
                ' 75-90, B 75-90, C 80-95 give "75-90" with "AB" and "80-95" with "C".
                anzcup = Array.IndexOf(sizecupbez, cupbezinhalt)
                If anzcup < 0 Then
                    sizecupbez(anzsize) = cupbezinhalt
                    sizecupmenge(anzsize) &= reader.GetString(0).Trim
                    anzsize += 1
                Else
                    sizecupmenge(anzcup) &= reader.GetString(0).Trim
                End If
            Loop
            anzcup = 0
            ' Walks entries until the first empty slot; only the first gets the "Größe" prefix,
            ' e.g. "Größe 75-90 AB, 80-95 C".
            Do Until sizecupbez(anzcup) = ""
                If SizeCups = "" Then
                    SizeCups &= sprache("Größe") & " " & sizecupbez(anzcup) & " " & sizecupmenge(anzcup)
                Else
                    SizeCups &= ", " & sizecupbez(anzcup) & " " & sizecupmenge(anzcup)
                End If
                anzcup += 1
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
            SizeCups = ""
        Finally
            reader.Close()
        End Try

        ' Line one: article number and group text; line two: series and dessin, catalog page,
        ' material; line three: SizeCups; line four: delivery range. {7} is placed before {5} and
        ' {6}.
        lblArtikelBeschreibung.Text = String.Format("{0} {1}" & vbCrLf & "{2}      " & sprache("Seite") & " {3}     {4}" & vbCrLf & "{7}" & vbCrLf & sprache("Liefertermin") & " {5} - {6}", art, artbez, (serie & "  " & dessin).TrimEnd, katseite, material.TrimEnd, liefdatvon.ToShortDateString, liefdatbis.ToShortDateString, SizeCups)
        ' VKP comes from PLLP01 and EVK from PLVKP.
        lblArtikelBeschreibung.Text += vbCrLf & String.Format(sprache("VK") & " {0} € / " & sprache("UVP") & " {1} €", VKP, EVK)
        ' Artikelbild laden
        Dim Bildname As String = _PfadBilder + sai.ToString + "\" + pbr.ToString + "\" + art.ToString + _BildTyp
        ' Falls back to the NoFoto resource when no picture file exists for season, PBR and
        ' article.
        If IO.File.Exists(Bildname) Then
            pbxBild.Image = Image.FromFile(nativ(Bildname))
        Else
            pbxBild.Image = My.Resources.NoFoto
        End If
        ' Rank is shown only within 1 to 25, the same range the rank tree lists.
        If rang > 0 And rang <= 25 Then lblRang.Text = rang.ToString Else lblRang.Text = ""
    End Sub

    ''' <summary>
    ''' Sums GroesseCup by size into Groesse and by cup into Cup, searching each target table
    ''' linearly and adding a row on first sight. Example: rows (75,B,10), (75,C,5), (80,B,3) give
    ''' sizes 75=15, 80=3 and cups B=13, C=5.
    ''' </summary>
    Public Sub fill_from_GROCUP()

        dgGroesse.SetDataBinding(ds, "Groesse", True)
        ds.Groesse.Rows.Clear()
        For zeile = 0 To ds.GroesseCup.Rows.Count - 1
            Dim addRow As Boolean = False
            For ii = 0 To ds.Groesse.Rows.Count - 1
                If ds.GroesseCup(zeile).GRO = ds.Groesse(ii).BEZ Then
                    ds.Groesse(ii).MNG += ds.GroesseCup(zeile).MNG
                    addRow = True
                    Exit For
                End If
            Next
            If Not addRow Then
                ds.Groesse.Rows.Add(ds.GroesseCup(zeile).GRO)
                ds.Groesse(ds.Groesse.Rows.Count - 1).MNG = ds.GroesseCup(zeile).MNG
            End If
        Next

        dgCup.SetDataBinding(ds, "Cup", True)
        ds.Cup.Rows.Clear()
        For zeile = 0 To ds.GroesseCup.Rows.Count - 1
            Dim addRow As Boolean = False
            For ii = 0 To ds.Cup.Rows.Count - 1
                If ds.GroesseCup(zeile).CUP = ds.Cup(ii).BEZ Then
                    ds.Cup(ii).MNG += ds.GroesseCup(zeile).MNG
                    addRow = True
                    Exit For
                End If
            Next
            If Not addRow Then
                ds.Cup.Rows.Add(ds.GroesseCup(zeile).CUP)
                ds.Cup(ds.Cup.Rows.Count - 1).MNG = ds.GroesseCup(zeile).MNG
            End If
        Next

        ' Column 1 is the quantity, so every grid shows its largest amounts first.
        dgCup.Columns(1).SortDirection = C1.Win.C1TrueDBGrid.SortDirEnum.Descending
        dgGroesse.Columns(1).SortDirection = C1.Win.C1TrueDBGrid.SortDirEnum.Descending
        dgGroesseCup.Columns(1).SortDirection = C1.Win.C1TrueDBGrid.SortDirEnum.Descending
    End Sub

    ''' <summary>
    ''' AufPosExt goes into every order-line column name: "" for aufpos, "2" for aufpos2. The clause
    ''' always starts with the var=1 condition and ends with fixed exclusions plus a trailing space,
    ''' so callers append "group by" directly. The brand filter uses an ARTIKEL subquery on the
    ''' article key, since order lines are matched by key.
    ''' </summary>
    Public Function get_SQLwhere(ByVal AufPosExt As String)
        Dim sqlwhere As String
        sqlwhere = "ap" & AufPosExt & "var=1 and "
        If cbxSAI.Text.Substring(0, 1) <> "*" Then
            sqlwhere &= "ap" & AufPosExt & "sai=" & cbxSAI.Text.Substring(0, 2) & " and "
        End If
        If cbxPGR.Text.Substring(0, 1) <> "*" Then
            ' Same group rule as fill_tvwArtikel_Rang: "-" at index 2 selects a whole hundred,
            ' otherwise the exact three-digit group.
            If cbxPGR.Text.Substring(2, 1) = "-" Then
                sqlwhere &= "ap" & AufPosExt & "pgr between " + cbxPGR.Text.Substring(0, 1) + "00 and " + cbxPGR.Text.Substring(0, 1) + "99 and "
            Else
                sqlwhere &= "ap" & AufPosExt & "pgr=" & cbxPGR.Text.Substring(0, 3) & " and "
            End If
        End If
        If cbxMAR.Text.Substring(0, 1) <> "*" Then
            sqlwhere &= "AP" & AufPosExt & "ARTKEY in (select distinct ARARTKEY from Artikel where ARMAR=" & cbxMAR.Text.Substring(0, 1) & ") and "
        End If
        sqlwhere &= "ap" & AufPosExt & "pgr<910 and ap" & AufPosExt & "farbe not in (999, 9999) and akaew not in (30,32,35,150) "

        Return sqlwhere
    End Function

End Class
End Namespace
