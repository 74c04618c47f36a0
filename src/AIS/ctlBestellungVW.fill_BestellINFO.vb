Namespace AIS
Partial Public Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

#Region "Listen laden"

    ' Order header columns of the list (dsBestellung.BSTVW); quantity, value, season and the name and
    ' place of a new customer come from the order's positions and texts.
    Private Const SQL_BSTVW As String =
        "select BKUSR, USNAM, BKFIR, BKPBR, PBBEZ, " &
        "(select max(BPSAI) from BSTPos where BPUSR=BKUSR and BPFIR=BKFIR and BPBST=BKBST) as BPSAI, " &
        "BKBST, BKERFDAT, BKKZSTATUS, BKKDN, isnull(KDNAM,'') as KDNAM, KDLND, KDSTATE as KDSTAAT, KDPLZ, KDORT, " &
        "isnull((select sum(BPMNG) from BSTPos where BPUSR=BKUSR and BPFIR=BKFIR and BPBST=BKBST),0) as BKMNG, " &
        "isnull((select sum(BPWRT) from BSTPos where BPUSR=BKUSR and BPFIR=BKFIR and BPBST=BKBST),0) as BKWRT, " &
        "BKWAE, BKAEW, BKGESCHLKZ, BKKDWDATV, BKKDWDATB, BKKZNACHLIF, BKAUSLIFDAT, BKVALUTADAT, BKVALUTATAGE, " &
        "BKKDAUFNR, BKKZNEUKDN, BKKZNEULIF, 0 as BKKZTFR, " &
        "(select max(BTTEXT) from BSTText where BTUSR=BKUSR and BTFIR=BKFIR and BTBST=BKBST and BTKEY='KDN' and BTPOS=1) as NEUNAM, " &
        "(select max(BTTEXT) from BSTText where BTUSR=BKUSR and BTFIR=BKFIR and BTBST=BKBST and BTKEY='KDN' and BTPOS=5) as NEUORT " &
        "from BSTKopf left join [USER] on BKUSR=USUSR left join PRODUKTBEREICH on BKPBR=PBPBR left join KUNDEN on BKKDN=KDKDN "

    ' Direct orders (intake channels 50-54 and 100) of this and last year.
    Private Const SQL_Direkt As String =
        "select sum(APWAE) as AKWAE, AKBESTDAT, AKPBR, PBBEZ, AKKDN, isnull(KDNAM,'') as KDNAM, KDLND, KDPLZ, KDORT, AKFIR, max(APSAI) as AKSAI, AKAUF, AKAEW, AWBEZ, " &
        "AKAISUSR, AKAISBST, AKKDAUFNR, AKERFDAT, min(APKDWDATV) as AKKDWDATV, sum(APMNG) as AKMNG, sum(APFAKTMNG) as AKFAKTMNG, sum(APEUR) as AKEUR " &
        "from {0}AufKopf join {0}AufPos on AKAUFKEY=APAUFKEY left join KUNDEN on AKKDN=KDKDN left join PRODUKTBEREICH on AKPBR=PBPBR left join AUFTRAGSEINGANGSWEG on AKAEW=AWAEW " &
        "where AKAEW in (50,51,52,53,54,100) " &
        "group by AKAUFKEY, AKBESTDAT, AKPBR, PBBEZ, AKKDN, KDNAM, KDLND, KDPLZ, KDORT, AKFIR, AKAUF, AKAEW, AWBEZ, AKAISUSR, AKAISBST, AKKDAUFNR, AKERFDAT "

    ''' <summary>
    ''' (Re)loads the lists: entered orders (not yet processed), processed orders (BKKZSTATUS 'L'),
    ''' the customer data sheets and the direct orders.
    ''' </summary>
    Public Sub fill_Bestellungen()
        ' The three lists and the two data sets behind them are cleared before each read, so a
        ' reload replaces rows instead of adding to them.
        Try
            dsErfasst.BSTVW.Clear()
            ' Entered orders are every order whose status is not 'L', and isnull makes a missing
            ' status count here. The newest entry dates come first.
            lies_Tabelle(dsErfasst.BSTVW, SQL_BSTVW & "where isnull(BKKZSTATUS,'')<>'L' order by BKERFDAT desc")
            dsVerarbeitet.BSTVW.Clear()
            lies_Tabelle(dsVerarbeitet.BSTVW, SQL_BSTVW & "where BKKZSTATUS='L' order by BKERFDAT desc")

            ' Customer sheets join the product area only for its name. isnull turns a missing name
            ' into "", so the grid shows an empty cell for it.
            dsKunden.AISKunden.Clear()
            lies_Tabelle(dsKunden.AISKunden, "select K2USR, K2FIR, K2PBR, isnull(PBBEZ,'') as PBBEZ, K2KDN, K2ERFDAT, K2RCHNAM, K2RCHORT " &
                         "from AISKunden left join PRODUKTBEREICH on K2PBR=PBPBR order by K2ERFDAT desc")

            dsKunden.Direktaufträge.Clear()
            ' SQL_Direkt is formatted twice, with the prefixes "LJ" and "VJ" put in front of the
            ' AufKopf and AufPos table names. Union all keeps every row of both reads, and the
            ' single order by sorts the combined result by order date.
            lies_Tabelle(dsKunden.Direktaufträge, String.Format(SQL_Direkt, "LJ") & "union all " & String.Format(SQL_Direkt, "VJ") & "order by AKBESTDAT desc")
            For Each row As dsKunden.DirektaufträgeRow In dsKunden.Direktaufträge
                ' AKBESTDATC holds the order date as day.month.year text for display. Rows without
                ' an order date keep AKBESTDATC empty.
                If Not row.IsAKBESTDATNull Then row.AKBESTDATC = row.AKBESTDAT.ToString("dd.MM.yyyy")
            Next
        Catch ex As Exception
            ' A failed read is shown and then swallowed. Tables read before the error keep their
            ' rows, and the bindings below still run.
            MsgBox(ex.Message, MsgBoxStyle.Information, sprache("Fehler"))
        End Try

        ' Binding comes after the reads, so each grid shows whatever its table holds, even after
        ' an error.
        dgErfasst.SetDataBinding(dsErfasst, "BSTVW", True)
        dgVerarbeitet.SetDataBinding(dsVerarbeitet, "BSTVW", True)
        dgAISKunden.SetDataBinding(dsKunden, "AISKunden", True)
        dgDirektauftraege.SetDataBinding(dsKunden, "Direktaufträge", True)
    End Sub

    ''' <summary>The positions of one order with their pictures, for the panel beside the lists.</summary>
    Private Sub fill_PosBilder(ByVal USR As Integer, ByVal FIR As Integer, ByVal BST As Integer)
        ' Positions are added to the data set of the tab that is showing, so the panel follows the
        ' list the order was picked from.
        Dim dsPos As dsBestellung = If(tabBestellung.SelectedTab Is tabVerarbeitet, dsVerarbeitet, dsErfasst)
        dsPos.PosBilder.Clear()
        Dim tbl As New DataTable
        ' Sizes, variants and colour lines of one article and colour are summed into one row. For
        ' example, two positions of the same article and colour with 3 and 2 pieces give one row
        ' with MNG 5.
        lies_Tabelle(tbl, "select BPSAI, BPPBR, BPART, BPPGR, PGBEZ, BPFARBE, FBBEZ, ARBEZ, sum(BPMNG) as MNG, sum(BPWRT) as WRT from BSTPos " &
                     "left join PRODUKTGRUPPE on BPPGR=PGPGR left join FARBE on BPFARBE=FBFARBE " &
                     "left join ARTIKEL on BPSAI=ARSAI and BPFIR=ARFIR and BPPBR=ARPBR and BPKOL=ARKOL and BPART=ARART and BPVAR=ARVAR " &
                     "where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST group by BPSAI, BPPBR, BPART, BPPGR, PGBEZ, BPFARBE, FBBEZ, ARBEZ order by BPPGR, BPART, BPFARBE",
                     Par("@USR", SqlDbType.Int, USR), Par("@FIR", SqlDbType.Int, FIR), Par("@BST", SqlDbType.Int, BST))
        For Each r As DataRow In tbl.Rows
            Dim row As DataRow = dsPos.PosBilder.NewRow
            row("DATEI") = "BST"
            row("USR") = USR
            row("FIR") = FIR
            row("BST") = BST
            row("SAI") = r("BPSAI")
            row("PBR") = r("BPPBR")
            row("ART") = r("BPART")
            row("PGR") = r("BPPGR")
            ' The product group name is passed through sprache; colour and article names are only
            ' trimmed.
            row("PGRBEZ") = If(IsDBNull(r("PGBEZ")), "", sprache(CStr(r("PGBEZ")).Trim))
            row("FARBE") = r("BPFARBE")
            row("FBBEZ") = If(IsDBNull(r("FBBEZ")), "", CStr(r("FBBEZ")).Trim)
            ' The picture path is _PfadBilder, then season, product area and article as folders
            ' and file name, then _BildTyp.
            row("Bild") = _PfadBilder & r("BPSAI").ToString & "\" & r("BPPBR").ToString & "\" & r("BPART").ToString & _BildTyp
            row("BEZ") = If(IsDBNull(r("ARBEZ")), "", CStr(r("ARBEZ")).Trim)
            row("MNG") = r("MNG")
            row("WRT") = r("WRT")
            dsPos.PosBilder.Rows.Add(row)
        Next
        ' Rebinding on every call points the panel at whichever data set was chosen above.
        dgPosBilder.SetDataBinding(dsPos, "PosBilder", True)
    End Sub

#End Region

#Region "Bestellinfo"

    ''' <summary>
    ''' Fills dsBestellinfo for the marked orders. BKList holds the quoted keys firm (3 digits), user
    ''' (3) and order (7), e.g. ('0010170000001','0010170000002'); storedKopf/storedPos name the
    ''' header and position tables. Sets dicGroessen (size → pieces, sorted) and WAE.
    ''' </summary>
    Private Sub fill_BestellINFO(ByVal BKList As String, ByVal Groessen As Boolean, ByVal MAR As Boolean, ByVal PGR As Boolean, ByVal LIT As Boolean,
                                 ByVal EAN As Boolean, ByVal ARTPIC As Boolean, ByVal storedKopf As String, ByVal storedPos As String)
        ' The results are reset first, so an early exit leaves empty info rather than the previous
        ' orders'.
        dsBestellinfo.Clear()
        dicGroessen.Clear()
        WAE = ""
        ' The table names are spliced into the statement, so only letters, digits and underscores pass.
        If Not System.Text.RegularExpressions.Regex.IsMatch(storedKopf & storedPos, "^[A-Za-z0-9_]+$") Then Exit Sub

        ' Every order's positions go into this one table. The adapter's Fill adds to the rows
        ' already there.
        Dim pos As New DataTable
        Dim sql As String = "select BKUSR, BKFIR, BKBST, BKKDN, BKWAE, BKKDWDATV, isnull(KDNAM,'') as KDNAM, isnull(KDORT,'') as KDORT, " &
            "BPSAI, SABEZ, BPPBR, PBBEZ, BPPGR, PGBEZ, BPART, ARARTKEY, ARBEZ, BPFARBE, FBBEZ, BPMNG, BPWRT, MABEZ, " &
            "BPMNG01,BPMNG02,BPMNG03,BPMNG04,BPMNG05,BPMNG06,BPMNG07,BPMNG08,BPMNG09,BPMNG10,BPMNG11,BPMNG12,BPMNG13,BPMNG14,BPMNG15, " &
            "BPWRT01,BPWRT02,BPWRT03,BPWRT04,BPWRT05,BPWRT06,BPWRT07,BPWRT08,BPWRT09,BPWRT10,BPWRT11,BPWRT12,BPWRT13,BPWRT14,BPWRT15, " &
            "GTGROESS01,GTGROESS02,GTGROESS03,GTGROESS04,GTGROESS05,GTGROESS06,GTGROESS07,GTGROESS08,GTGROESS09,GTGROESS10,GTGROESS11,GTGROESS12,GTGROESS13,GTGROESS14,GTGROESS15 " &
            "from " & storedKopf & " join " & storedPos & " on BPUSR=BKUSR and BPFIR=BKFIR and BPBST=BKBST " &
            "left join KUNDEN on BKKDN=KDKDN left join SAISON2 on BPSAI=SASAI left join PRODUKTBEREICH on BPPBR=PBPBR " &
            "left join PRODUKTGRUPPE on BPPGR=PGPGR left join FARBE on BPFARBE=FBFARBE " &
            "left join GROESSENTABELLE on BPFIR=GTFIR and BPPBR=GTPBR and BPGROTAB=GTGROTAB " &
            "left join ARTIKEL on BPSAI=ARSAI and BPFIR=ARFIR and BPPBR=ARPBR and BPKOL=ARKOL and BPART=ARART and BPVAR=ARVAR " &
            "left join MARKE on ARMAR=MAMAR " &
            "where BKFIR=@FIR and BKUSR=@USR and BKBST=@BST order by BPPOS"
        Try
            ' Each quoted 13-digit key is split 3/3/7 into firm, user and order. For example,
            ' '0010170000001' gives FIR 1, USR 17 and BST 1. Text that does not match is skipped
            ' without a message.
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(BKList, "'(\d{3})(\d{3})(\d{7})'")
                lies_Tabelle(pos, sql, Par("@FIR", SqlDbType.Int, CInt(m.Groups(1).Value)), Par("@USR", SqlDbType.Int, CInt(m.Groups(2).Value)),
                             Par("@BST", SqlDbType.Int, CInt(m.Groups(3).Value)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, sprache("Fehler"))
            ' If any order cannot be read, nothing is filled, not even for the orders that were
            ' already read.
            Exit Sub
        End Try

        Dim sumMAR As New Dictionary(Of String, Decimal())
        Dim sumPGR As New Dictionary(Of String, Decimal())
        Dim sumLIT As New Dictionary(Of Date, Decimal())
        Dim sumZGR As New Dictionary(Of String, Decimal())
        Dim sumWerbung As New Dictionary(Of String, Decimal())
        Dim sumCUP As New Dictionary(Of String, Dictionary(Of String, Integer))
        Dim eanCache As New Dictionary(Of String, DataTable)

        For Each r As DataRow In pos.Rows
            ' WAE takes the first non-empty currency found in the positions; the currencies of
            ' later orders are not compared with it.
            If WAE = "" Then WAE = alsText(r("BKWAE"))
            Dim kdn As String = r("BKKDN").ToString & " " & alsText(r("KDNAM")) & ", " & alsText(r("KDORT"))
            ' Apostrophes are doubled so a name containing one does not break the DataTable
            ' filter. The Select check keeps one row per customer text.
            If dsBestellinfo.KDN.Select("KDN='" & kdn.Replace("'", "''") & "'").Length = 0 Then dsBestellinfo.KDN.Rows.Add(kdn)
            ' One BST row per order number and product area name.
            If dsBestellinfo.BST.Select("BST='" & r("BKBST").ToString & "' and PBR='" & alsText(r("PBBEZ")).Replace("'", "''") & "'").Length = 0 Then
                dsBestellinfo.BST.Rows.Add(alsText(r("SABEZ")), alsText(r("PBBEZ")), r("BKBST").ToString)
            End If

            Dim mng As Decimal = alsZahl(r("BPMNG"))
            Dim wrt As Decimal = alsZahl(r("BPWRT"))
            Dim pgbez As String = sprache(alsText(r("PGBEZ")))
            ' Advertising material (product groups from _PGR_Werbung on) is counted apart from the goods.
            If alsZahl(r("BPPGR")) >= _PGR_Werbung Then
                addiere(sumWerbung, pgbez, mng, wrt)
                Continue For
            End If
            addiere(sumMAR, alsText(r("MABEZ")), mng, wrt)
            addiere(sumPGR, pgbez, mng, wrt)
            ' The delivery date is reduced to its date part, so times on the same day fall into
            ' one sum. Rows with no date are left out of this sum only.
            If Not IsDBNull(r("BKKDWDATV")) Then addiere(sumLIT, CDate(r("BKKDWDATV")).Date, mng, wrt)
            ' Groups 700 to 799 are summed a second time into sumZGR. No flag controls this sum.
            If alsZahl(r("BPPGR")) >= 700 AndAlso alsZahl(r("BPPGR")) <= 799 Then addiere(sumZGR, pgbez, mng, wrt)

            For i As Integer = 1 To 15
                ' Each position carries up to 15 size columns, BPMNG01 to BPMNG15, matched by
                ' number to GTGROESS01 to GTGROESS15. Sizes with no pieces or fewer add nothing.
                Dim q As Integer = CInt(alsZahl(r("BPMNG" & i.ToString("00"))))
                If q <= 0 Then Continue For
                Dim label As String = alsText(r("GTGROESS" & i.ToString("00")))
                ' extract_GROCUP is called with "G" and with "C" to get the keys used below for
                ' the size columns and the cup rows.
                Dim groesse As String = extract_GROCUP(label, "G").Trim
                Dim cup As String = extract_GROCUP(label, "C").Trim
                If Groessen Then
                    ' The indexer adds a missing size or overwrites an existing one, which avoids
                    ' the exception that Add throws for a duplicate key.
                    dicGroessen(groesse) = If(dicGroessen.ContainsKey(groesse), dicGroessen(groesse), 0) + q
                    ' The tab joins the product group and cup into one key, and the split at the
                    ' end of the method relies on it.
                    Dim key As String = pgbez & vbTab & cup
                    If Not sumCUP.ContainsKey(key) Then sumCUP(key) = New Dictionary(Of String, Integer)
                    sumCUP(key)(groesse) = If(sumCUP(key).ContainsKey(groesse), sumCUP(key)(groesse), 0) + q
                End If
                If EAN Then
                    Dim row As DataRow = dsBestellinfo.EAN.NewRow
                    row("BPUSR") = r("BKUSR")
                    row("BPBST") = r("BKBST")
                    row("BPSAI") = r("BPSAI")
                    row("SABEZ") = alsText(r("SABEZ"))
                    row("BPPBR") = r("BPPBR")
                    row("PBBEZ") = alsText(r("PBBEZ"))
                    row("BPPGR") = r("BPPGR")
                    row("PGBEZ") = pgbez
                    row("BPART") = r("BPART")
                    row("BPFARBE") = r("BPFARBE")
                    row("FBBEZ") = alsText(r("FBBEZ"))
                    row("BPGROCUP") = label
                    row("BPMNG") = q
                    ' The value is the pieces times that size's BPWRT column; for example, 3
                    ' pieces with 12.50 give 37.50.
                    row("BPWRT") = q * alsZahl(r("BPWRT" & i.ToString("00")))
                    ' The shared eanCache limits ARTIKELEAN reads to one per article and colour
                    ' for the whole call.
                    row("AEEAN") = get_EAN(eanCache, alsText(r("ARARTKEY")), CInt(alsZahl(r("BPFARBE"))), label)
                    dsBestellinfo.EAN.Rows.Add(row)
                End If
            Next

            If ARTPIC Then
                Dim row As DataRow = dsBestellinfo.Artikelbilder.NewRow
                row("BPUSR") = r("BKUSR")
                row("BPBST") = r("BKBST")
                row("BPSAI") = r("BPSAI")
                row("SABEZ") = alsText(r("SABEZ"))
                row("BPPBR") = r("BPPBR")
                row("PBBEZ") = alsText(r("PBBEZ"))
                row("BPPGR") = r("BPPGR")
                row("PGBEZ") = pgbez
                row("BPART") = r("BPART")
                row("BPFARBE") = r("BPFARBE")
                row("FBBEZ") = alsText(r("FBBEZ"))
                row("BKKDWDATV") = r("BKKDWDATV")
                row("BPMNG") = mng
                row("BPWRT") = wrt
                row("BPBILDPFAD") = _PfadBilder & r("BPSAI").ToString & "\" & r("BPPBR").ToString & "\" & r("BPART").ToString & _BildTyp
                ' The 360 path is built with forward slashes and ends in Index.html, unlike the
                ' picture path above.
                row("BP360PFAD") = _Pfad360 & r("BPSAI").ToString & "/" & r("BPART").ToString & "/Index.html"
                dsBestellinfo.Artikelbilder.Rows.Add(row)
            End If
        Next

        If MAR Then
            For Each p In sumMAR : dsBestellinfo.MAR.Rows.Add(p.Key, p.Value(0), p.Value(1)) : Next
        End If
        If PGR Then
            For Each p In sumPGR : dsBestellinfo.PGR.Rows.Add(p.Key, p.Value(0), p.Value(1)) : Next
        End If
        If LIT Then
            ' Only the delivery date sums are sorted, oldest first. The other tables follow the
            ' order in which the dictionaries are enumerated.
            For Each p In sumLIT.OrderBy(Function(x) x.Key) : dsBestellinfo.KDWDATV.Rows.Add(p.Key, p.Value(0), p.Value(1)) : Next
        End If
        For Each p In sumZGR : dsBestellinfo.ZGR.Rows.Add(p.Key, p.Value(0), p.Value(1)) : Next
        ' Advertising quantities and values are converted with CInt, which rounds to the nearest
        ' even number on a half; for example, 2.5 becomes 2.
        For Each p In sumWerbung : dsBestellinfo.Werbung.Rows.Add(p.Key, CInt(p.Value(0)), CInt(p.Value(1))) : Next

        ' Size mirror: one row per product group and cup, the pieces in the columns of the sorted sizes.
        For Each p In sumCUP
            ' Because sumCUP is filled only when Groessen is set, no CUP rows are written without
            ' it.
            Dim row As DataRow = dsBestellinfo.CUP.NewRow
            row("PGR") = p.Key.Split(vbTab)(0)
            row("CUP") = p.Key.Split(vbTab)(1)
            Dim total As Integer = 0
            For i As Integer = 1 To 15
                Dim q As Integer = 0
                ' Column i holds the i-th key of dicGroessen in sorted string order. For example,
                ' with the sizes "70", "75" and "80", MNG01 to MNG03 hold them and MNG04 to MNG15
                ' stay 0. The check against Count avoids an index error when there are fewer than
                ' 15 sizes.
                If i <= dicGroessen.Count AndAlso p.Value.ContainsKey(dicGroessen.Keys(i - 1)) Then q = p.Value(dicGroessen.Keys(i - 1))
                row("MNG" & i.ToString("00")) = q
                total += q
            Next
            ' TOTAL adds only the 15 columns written above.
            row("TOTAL") = total
            dsBestellinfo.CUP.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Works for both string and date keys. Index 0 adds up the quantity and index 1 the value,
    ''' starting from 0 for a new key.
    ''' </summary>
    Private Sub addiere(Of T)(ByVal summen As Dictionary(Of T, Decimal()), ByVal key As T, ByVal mng As Decimal, ByVal wrt As Decimal)
        If Not summen.ContainsKey(key) Then summen(key) = New Decimal() {0, 0}
        summen(key)(0) += mng
        summen(key)(1) += wrt
    End Sub

    ''' <summary>The EAN of an article, colour and size label (ARTIKELEAN), read once per article and colour.</summary>
    Private Function get_EAN(ByVal cache As Dictionary(Of String, DataTable), ByVal ARTKEY As String, ByVal FARBE As Integer, ByVal GROCUP As String) As String
        ' The cache key joins the article key and colour with "|".
        Dim key As String = ARTKEY & "|" & FARBE.ToString
        If Not cache.ContainsKey(key) Then
            cache(key) = lies_Tabelle(New DataTable, "select AEGROCUP, AEEAN from ARTIKELEAN where AEARTKEY=@KEY and AEFARBE=@FARBE",
                                      Par("@KEY", SqlDbType.VarChar, ARTKEY), Par("@FARBE", SqlDbType.Int, FARBE))
        End If
        ' The trimmed label is compared with the stored AEGROCUP one row at a time, and the first
        ' match is returned. If no row matches, the result is "".
        For Each r As DataRow In cache(key).Rows
            If alsText(r("AEGROCUP")) = GROCUP.Trim Then Return alsText(r("AEEAN"))
        Next
        Return ""
    End Function

#End Region

#Region "Datenbank"

    ''' <summary>Fills a table from a query on a connection of its own (the shared reader may be open).</summary>
    Private Function lies_Tabelle(ByVal tbl As DataTable, ByVal sql As String, ParamArray Parameter() As SqlClient.SqlParameter) As DataTable
        ' Fill opens and closes the connection itself, and Using disposes both objects even when
        ' the query throws.
        Using con As New SqlClient.SqlConnection(_connect)
            Using da As New SqlClient.SqlDataAdapter(sql, con)
                ' A SqlParameter can belong to only one command, so callers pass new Par objects
                ' for each call, as the order loop does.
                da.SelectCommand.Parameters.AddRange(Parameter)
                da.Fill(tbl)
            End Using
        End Using
        ' Returning the filled table lets callers create and fill it in one expression, as get_EAN
        ' does.
        Return tbl
    End Function

    ''' <summary>Runs a statement on a connection of its own; returns the number of rows it changed.</summary>
    Private Function ausfuehren(ByVal sql As String, ParamArray Parameter() As SqlClient.SqlParameter) As Integer
        Using con As New SqlClient.SqlConnection(_connect)
            ' Unlike the adapter, ExecuteNonQuery needs a connection that is already open.
            con.Open()
            Using cmd As New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddRange(Parameter)
                Return cmd.ExecuteNonQuery
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The type is set explicitly instead of being inferred from the value.
    ''' </summary>
    Private Shared Function Par(ByVal Name As String, ByVal Typ As SqlDbType, ByVal Wert As Object) As SqlClient.SqlParameter
        Dim p As New SqlClient.SqlParameter(Name, Typ)
        p.Value = Wert
        Return p
    End Function

    Private Shared Function alsText(ByVal Wert As Object) As String
        ' Both Nothing and DBNull become "", and other values are trimmed, so callers can compare
        ' the text directly.
        If Wert Is Nothing OrElse IsDBNull(Wert) Then Return ""
        Return Wert.ToString.Trim
    End Function

    Private Shared Function alsZahl(ByVal Wert As Object) As Decimal
        If Wert Is Nothing OrElse IsDBNull(Wert) Then Return 0
        ' Nothing and DBNull give 0, while CDec throws for text that is not a number.
        Return CDec(Wert)
    End Function

#End Region

End Class
End Namespace
