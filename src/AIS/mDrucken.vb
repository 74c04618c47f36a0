' Fills combit ListLabel print jobs from SQL Server rows, one for an order form and one for a
' customer data sheet. Both routines reuse the common sqlcmd command object and reader variable,
' so each reader must be closed before the next ExecuteReader. The order routine works in stages.
' It reads firm header texts, the order head and the order's text rows into report variables. It
' then streams the positions into report fields one row at a time, keeping running totals and
' building a price-tier string for each row. The customer routine loads one data-sheet row into
' variables and prints it as a single record, and both choose designer, preview control or printer
' dialog from Modus.
Imports combit.Reporting

Namespace AIS
Module mDrucken

    ''' <summary>
    ''' Module-wide ListLabel used by the order print; drucken_Bestellung assigns a new instance to
    ''' it on every call, while the customer sheet uses a local instance of its own.
    ''' </summary>
    Friend WithEvents LL As ListLabel

    ''' <summary>
    ''' Copies every column of the reader's current row into LL.Variables, named after the column,
    ''' so the caller must already have positioned the reader with a successful Read.
    ''' </summary>
    Sub DefineVars(ByRef LL As ListLabel, ByRef reader As SqlClient.SqlDataReader)

        Dim i As Integer
        For i = 0 To reader.FieldCount - 1
            LL.Variables.Add(reader.GetName(i), reader.GetValue(i))
        Next i
    End Sub

    ''' <summary>
    ''' Works like DefineVars but registers the current row's columns as report fields instead of
    ''' variables.
    ''' </summary>
    Sub DefineFields(ByRef LL As ListLabel, ByRef reader As SqlClient.SqlDataReader)

        Dim i As Integer
        For i = 0 To reader.FieldCount - 1
            LL.Fields.Add(reader.GetName(i), reader.GetValue(i))
        Next i
    End Sub
    ''' <summary>
    ''' Prints one order, keyed by user, firm and order number, from the tables &lt;Datei&gt;Kopf,
    ''' &lt;Datei&gt;pos and &lt;Datei&gt;Text; with the default Datei these are BSTKopf, BSTpos and
    ''' BSTText. Modus picks Design, Vorschau, PDF or Mail, and any other value (Demodruck,
    ''' OhnePreis and so on) goes to the printer dialog. LLpvw is used only for Vorschau. The Exit
    ''' Sub branches reached after cn is created, and the normal end, all close cn.
    ''' </summary>
    Sub drucken_Bestellung(ByVal parm_USR As Integer, ByVal parm_FIR As Integer, ByVal parm_BST As Integer, ByVal Modus As String, ByVal Optional LLpvw As ListLabelPreviewControl = Nothing, ByVal Optional Datei As String = "BST")
        Dim hPrint As IntPtr
        Dim Preisstaffel As String = ""
        ' Sum and TOTAusWRT hold the current row's quantity and value, while TOTMNG and TOTNetWRT
        ' run across all rows; their starting zeros are also the placeholder field values
        ' registered before printing.
        Dim Sum As Decimal
        Dim TOTMNG, TOTAusWRT, TOTNetWRT As Decimal
        ' Currency code taken from the head's BKWAE; it is appended to every price tier and later
        ' replaced by a symbol for EUR and USD.
        Dim ArtCURS As String = ""
        Dim ArtPRL As Decimal = 0
        Dim ArtLND As String = ""
        Dim UVPpreis As String
        Dim i As Integer
        Dim Kopf01 As String = ""
        Dim Kopf02 As String = ""
        Dim Kopf03 As String = ""
        Dim Kopf04 As String = ""
        Dim Kopf05 As String = ""
        Dim Kopf06 As String = ""
        Dim Kopf07 As String = ""
        Dim Kopf08 As String = ""
        Dim Kopf09 As String = ""
        Dim Kopf10 As String = ""
        Dim Kopf12 As String = ""
        ' Fixed German captions. Each one passes through sprache before it becomes a report
        ' variable, some with a message-code prefix such as MSG056 in front.
        Dim GrpKopf01, TOTAL, Lieferzeit, Lieferanschrift, SAISON, SET1, EK, Preis, Berater, Seite, Katalogseite, KDNR, NEUKUNDE, Unterschrift, AGB As String
        GrpKopf01 = "Art-Nr.           Beschreibung                                                    Größen                                                       Stück    Preis in"
        TOTAL = "Gesamt (exkl. MwSt)"
        Berater = "Sie werden beraten von unserem Repräsentanten"
        Lieferanschrift = "Lieferanschrift"
        SAISON = "Saison"
        SET1 = "SET"
        EK = "EK"
        Preis = "BESTELLUNG"
        Lieferzeit = "Liefertermin"
        Seite = "Seite"
        Katalogseite = "Katalogseite"
        KDNR = "Kd-Nr"
        NEUKUNDE = "NEUKUNDE"
        Unterschrift = "Unterschrift Kunde"
        AGB = "Es gelten unsere allgemeinen Geschäftsbedingungen! - www.shop.example"

        ' Datei is spliced directly into table names in the queries below, so only letters, digits
        ' and underscores are accepted; any other value, or Nothing, ends the call without
        ' printing or any message.
        If Datei Is Nothing OrElse Not System.Text.RegularExpressions.Regex.IsMatch(Datei, "^[A-Za-z0-9_]+$") Then Exit Sub

        ' UVP Anzeige
        Dim cn As New SqlClient.SqlConnection
        ' The connection is opened only when UVP prices are shown, because get_VKPreis in the
        ' position loop is the only place that uses it.
        If _showUVP = True Then
            cn.ConnectionString = _connect
            cn.Open()
        End If

        ' In demo or design mode with no order number given, the newest order of this user and
        ' firm is picked so the layout has data to show.
        If Modus = "Demodruck" Or Modus = "Design" Then
            'letzte Bestellung laden zur Anzeige
            If parm_BST = 0 Then
                ' Positions are sorted by BPBST and then BPPOS, both descending, so the first row
                ' belongs to the highest order number that has at least one position joined to an
                ' article.
                sqlcmd.CommandText = "select TOP 1 BPBST, BPPOS from " & Datei & "pos " &
                                   "join Artikel on bpsai=arsai and bpfir=arfir and bppbr=arpbr and bpkol=arkol and bpart=arart and bpvar=arvar " &
                                   "where BPUSR=@USR and BPFIR=@FIR order by BPBST desc, BPPOS desc"
                sqlcmd.Parameters.Clear()
                sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = parm_USR
                sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = parm_FIR
                reader = sqlcmd.ExecuteReader
                If reader.Read = False Then
                    reader.Close()
                    MsgBox("Keine erfasste Bestellung vorhanden!")
                    cn.Close()
                    Exit Sub
                End If
                ' The highest BPBST is read as Decimal and narrowed into the Integer
                ' parameter. Only positions with a matching article row qualify because of the
                ' join.
                parm_BST = reader.GetDecimal(0)
            End If
            reader.Close()
        End If

        ' Firm header texts are loaded line by line, ordered by FTZEILE.
        sqlcmd.CommandText = "select FTZEILE,FTTEXT from FIRMENTEXT where FTFIR=@FIR order by FTZEILE"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = parm_FIR
        reader = sqlcmd.ExecuteReader
        While reader.Read
            ' FTZEILE values 1 to 10 go into Kopf01 to Kopf10. Values 12 to 16 are joined into
            ' Kopf12, each trimmed and followed by one space, and 11 or anything above 16 is
            ' ignored. For example, rows 12='A' and 13='B' give 'A B '. Case 12 assigns rather
            ' than appends, which works only because the query sorts by FTZEILE.
            Select Case Dbget("FTZEILE")
                Case 1
                    Kopf01 = Dbget("FTTEXT").Trim
                Case 2
                    Kopf02 = Dbget("FTTEXT").Trim
                Case 3
                    Kopf03 = Dbget("FTTEXT").Trim
                Case 4
                    Kopf04 = Dbget("FTTEXT").Trim
                Case 5
                    Kopf05 = Dbget("FTTEXT").Trim
                Case 6
                    Kopf06 = Dbget("FTTEXT").Trim
                Case 7
                    Kopf07 = Dbget("FTTEXT").Trim
                Case 8
                    Kopf08 = Dbget("FTTEXT").Trim
                Case 9
                    Kopf09 = Dbget("FTTEXT").Trim
                Case 10
                    Kopf10 = Dbget("FTTEXT").Trim
                Case 12
                    Kopf12 = Dbget("FTTEXT").Trim & " "
                Case 13
                    Kopf12 += Dbget("FTTEXT").Trim & " "
                Case 14
                    Kopf12 += Dbget("FTTEXT").Trim & " "
                Case 15
                    Kopf12 += Dbget("FTTEXT").Trim & " "
                Case 16
                    Kopf12 += Dbget("FTTEXT").Trim & " "
            End Select
        End While
        reader.Close()

        ' A fresh ListLabel per call, so variables and fields from an earlier print do not carry
        ' over.
        LL = New ListLabel

        With LL
            .CompressStorage = True 'This trick saves up to 90% disk space in the repository
            .DebugLogFilePath = Nothing
            ' Licensing info is set only when Check_Development() returns False.
            If Not Check_Development() Then LL.LicensingInfo = "YOUR_LICENSING_INFO"
            .XlatVarNames = False

            'SQL Kopf laden
            If Modus = "OhnePreis" Then
                .Variables.Add("_PRTOhnePreis", True)
            Else
                .Variables.Add("_PRTOhnePreis", False)
            End If

            ' Reads the single order head together with its customer for the product area, the
            ' customer, the order-entry channel and the firm. Left joins keep the head row even
            ' when a joined row is missing.
            sqlcmd.CommandText = "select " & Datei & "Kopf.*, Kunden.*, Kunden_PBR.*, Auftragseingangsweg.awbez , Firma.* " &
                                 "from " & Datei & "Kopf " &
                                 "left join Kunden_PBR on BKFIR=KPFIR and bkpbr=kppbr and bkkdn=kpkdn " &
                                 "left join KUNDEN on kpkdn=kdkdn " &
                                 "left join AUFTRAGSEINGANGSWEG on BKAEW=AWAEW " &
                                 "left join FIRMA on BKFIR=FAFIR " &
                                 "where BKFIR=@FIR and BKUSR=@USR and BKBST=@BST"
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = parm_USR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = parm_FIR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = parm_BST

            reader = sqlcmd.ExecuteReader
            ' Without a head row there is nothing to print, so the user is told and the connection
            ' is closed before leaving.
            If reader.Read = False Then
                reader.Close()
                MsgBox("Keine erfasste Bestellung vorhanden!")
                cn.Close()
                Exit Sub
            End If

            ' All head columns become variables first; the derived variables below are then added
            ' on top of them.
            DefineVars(LL, reader)
            ' Country, price list and currency of the head are kept for the UVP lookup on each
            ' position.
            If _showUVP = True Then
                ArtLND = Dbget("BKLND")
                ArtPRL = Dbget("BKPRL")
                ArtCURS = Dbget("BKWAE")
            End If

            ' A value of 'N' leaves the text empty; any other value shows a 12-day follow-up
            ' delivery period.
            If Dbget("BKKZNACHLIF") = "N" Then
                .Variables.Add("_Nachlif", "")
            Else
                .Variables.Add("_Nachlif", "+12 " & sprache("Tage") & " " & sprache("Nachlieferfrist"))
            End If

            Dim Auslif As String = ""
            ' 'J' starts the text with the closed-delivery wording. A delivery date whose year is
            ' not 1 is then appended as the first ten characters of its string form. The 'from'
            ' wording is added only if no text exists yet, so with 'N' and a date the result is
            ' 'Auslieferung ab <date>'. A year of 1 is treated as no date set.
            If Dbget("BKGESCHLKZ") = "J" Then Auslif = sprache("Geschlossene Auslieferung")
            If Not Year(Dbget("BKAUSLIFDAT")) = 1 Then
                If Auslif = "" Then Auslif += sprache("Auslieferung ab")
                Auslif = Auslif & " " & Dbget("BKAUSLIFDAT").ToString.Substring(0, 10)
            End If
            .Variables.Add("_Auslif", Auslif)

            ' There are three cases. With no date (year 1) and zero days the text is empty. With a
            ' real date the first ten characters of that date are used. Otherwise the number of
            ' days is followed by the word for days.
            If Year(Dbget("BKVALUTADAT")) = 1 And Dbget("BKVALUTATAGE") = 0 Then
                .Variables.Add("_Valuta", "")
            ElseIf Not Year(Dbget("BKVALUTADAT")) = 1 Then
                .Variables.Add("_Valuta", Dbget("BKVALUTADAT").ToString.Substring(0, 10))
            Else
                .Variables.Add("_Valuta", Dbget("BKVALUTATAGE").ToString & " " & sprache("Tage"))
            End If


            ' A blank customer order number gives an empty variable, so the layout prints no
            ' caption without a value.
            If Dbget("BKKDAUFNR").trim = "" Then
                .Variables.Add("_Kundenaufnr", "")
            Else
                .Variables.Add("_Kundenaufnr", sprache("Kundenauftragsnr.") + " " + Dbget("BKKDAUFNR"))
            End If
            ' These flags decide whether the customer and delivery addresses come from the order's
            ' text rows with keys KDN and LIF.
            Dim KZNEUKDN, KZNEULIF As Boolean
            KZNEUKDN = Dbget("BKKZNEUKDN") = "J"
            KZNEULIF = Dbget("BKKZNEULIF") = "J"

            .Variables.Add("Benutzername", _Benutzername)
            ' Only the captions are set here, padded with spaces; no phone, fax or mail value for
            ' the user is added.
            .Variables.Add("Benutzertel", sprache("Tel") & "             ")
            .Variables.Add("Benutzerfax", sprache("Fax") & "             ")
            .Variables.Add("Benutzermail", sprache("eMail") & "             ")
            .Variables.Add("_Bestellung", sprache(Preis))
            .Variables.Add("_Seite", sprache(Seite))
            .Variables.Add("_Katalogseite", sprache(Katalogseite))
            .Variables.Add("_KDNR", sprache(KDNR))
            .Variables.Add("_NEUKUNDE", sprache(NEUKUNDE))
            .Variables.Add("_Kopf01", Kopf01)
            .Variables.Add("_Kopf02", Kopf02)
            .Variables.Add("_Kopf03", Kopf03)
            .Variables.Add("_Kopf04", Kopf04)
            .Variables.Add("_Kopf05", Kopf05)
            .Variables.Add("_Kopf06", Kopf06)
            .Variables.Add("_Kopf07", Kopf07)
            .Variables.Add("_Kopf08", Kopf08)
            .Variables.Add("_Kopf09", Kopf09)
            .Variables.Add("_Kopf10", Kopf10)
            .Variables.Add("_Kopf12", Kopf12)
            .Variables.Add("_GrpKopf01", sprache("MSG056: " & GrpKopf01))
            .Variables.Add("_TOTAL", sprache("MSG058: " & TOTAL))
            .Variables.Add("_Lieferzeit", sprache(Lieferzeit))
            .Variables.Add("_Lieferanschrift", sprache(Lieferanschrift))
            .Variables.Add("_SAISON", sprache(SAISON))
            .Variables.Add("_SET", sprache(SET1))
            .Variables.Add("_Preisstaffel", sprache(EK))
            .Variables.Add("_Berater", sprache("MSG057: " & Berater))
            .Variables.Add("_USRTXT1", AnwendungsSettings.USRTXT1)
            .Variables.Add("_USRTXT2", AnwendungsSettings.USRTXT2)
            .Variables.Add("_USRTXT3", AnwendungsSettings.USRTXT3)
            .Variables.Add("_Unterschrift", sprache("MSG059: " & Unterschrift))
            .Variables.Add("_AGB", sprache("MSG082: " & AGB))

            ' Set again whether or not UVP is shown, so the price tiers always use the head's
            ' currency.
            ArtCURS = Dbget("BKWAE")

            ' The logo is always loaded from Logo-1.jpg in the application folder; this line runs
            ' before the Try block, so an error from FromFile leaves the method directly.
            .Variables.Add("logo", Drawing.Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Logo-1.jpg")))

            ' Closed before sqlcmd is reused for the text queries.
            reader.Close()

            'Bestelltexte
            sqlcmd.CommandText = "select BTPOS,BTTEXT from " & Datei & "Text where BTUSR=@USR and BTFIR=@FIR and BTBST=@BST and BTKEY=@KEY order by BTPOS"
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = parm_USR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = parm_FIR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = parm_BST
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KEY", SqlDbType.Char))
            ' A new customer's address is stored as five text rows read in BTPOS order: name,
            ' street, country, postal code, city. When the flag is off, no KD variables are added
            ' here.
            If KZNEUKDN = True Then
                sqlcmd.Parameters("@KEY").Value = "KDN"
                reader = sqlcmd.ExecuteReader
                reader.Read()
                .Variables.Add("KDNAM", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("KDSTR", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("KDLND", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("KDPLZ", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("KDORT", Dbget("BTTEXT"))
                reader.Close()
            End If

            ' The delivery address uses the same five-row order; when the flag is off the five LF
            ' variables are set to empty strings.
            If KZNEULIF = True Then
                sqlcmd.Parameters("@KEY").Value = "LIF"
                reader = sqlcmd.ExecuteReader
                reader.Read()
                .Variables.Add("LFNAM", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("LFSTR", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("LFLND", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("LFPLZ", Dbget("BTTEXT"))
                reader.Read()
                .Variables.Add("LFORT", Dbget("BTTEXT"))
                reader.Close()
            Else
                .Variables.Add("LFNAM", "")
                .Variables.Add("LFSTR", "")
                .Variables.Add("LFLND", "")
                .Variables.Add("LFPLZ", "")
                .Variables.Add("LFORT", "")
            End If

            ' For ANS, ABT, EML and WWW only the first row is used, prefixed with a padded
            ' caption; without a row the variable is empty.
            sqlcmd.Parameters("@KEY").Value = "ANS"
            reader = sqlcmd.ExecuteReader
            If reader.Read Then
                .Variables.Add("_Ansprechpartner", sprache("Ansprechpartner") & ":             " & Dbget("BTTEXT"))
            Else
                .Variables.Add("_Ansprechpartner", "")
            End If
            reader.Close()

            sqlcmd.Parameters("@KEY").Value = "ABT"
            reader = sqlcmd.ExecuteReader

            If reader.Read Then
                .Variables.Add("_Abteilung", sprache("Abteilung") & ":                        " & Dbget("BTTEXT"))
            Else
                .Variables.Add("_Abteilung", "")
            End If
            reader.Close()

            sqlcmd.Parameters("@KEY").Value = "EML"
            reader = sqlcmd.ExecuteReader

            If reader.Read Then
                .Variables.Add("_eMail", "eMail:            " & Dbget("BTTEXT"))
            Else
                .Variables.Add("_eMail", "")
            End If
            reader.Close()

            sqlcmd.Parameters("@KEY").Value = "WWW"
            reader = sqlcmd.ExecuteReader

            If reader.Read Then
                .Variables.Add("_Webadresse", sprache("Webadresse") & ": " & Dbget("BTTEXT"))
            Else
                .Variables.Add("_Webadresse", "")
            End If
            reader.Close()

            Dim Bestelltxt1, Bestelltxt2, Bestelltxt3 As String
            Bestelltxt1 = ""
            Bestelltxt2 = ""
            Bestelltxt3 = ""
            sqlcmd.Parameters("@KEY").Value = "BST"
            reader = sqlcmd.ExecuteReader
            ' Texts come in pairs by BTPOS: 1 and 2 form text 1, 3 and 4 form text 2, 5 and 6 form
            ' text 3. Each even position is appended to the odd one before it, which relies on the
            ' ORDER BY BTPOS.
            Do While reader.Read
                Select Case Dbget("BTPOS")
                    Case 1 : Bestelltxt1 = Dbget("BTTEXT")
                    Case 2 : Bestelltxt1 += Dbget("BTTEXT")
                    Case 3 : Bestelltxt2 = Dbget("BTTEXT")
                    Case 4 : Bestelltxt2 += Dbget("BTTEXT")
                    Case 5 : Bestelltxt3 = Dbget("BTTEXT")
                    Case 6 : Bestelltxt3 += Dbget("BTTEXT")
                End Select
            Loop
            reader.Close()
            .Variables.Add("_Bestelltxt1", Bestelltxt1)
            .Variables.Add("_Bestelltxt2", Bestelltxt2)
            .Variables.Add("_Bestelltxt3", Bestelltxt3)


            'SQL POS
            sqlcmd.CommandText = String.Format("select REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(gtgroess01,' STA','XSTA'),'A',''),'B',''),'C',''),'D',''),'E',''),'F',''),'G',''),'H','')+REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(gtgroess02,' STA','XSTA'),'A',''),'B',''),'C',''),'D',''),'E',''),'F',''),'G',''),'H','') as SORTKEY , 
BPUSR,BPFIR,BPBST,BPPOS,BPSAI,BPPBR,BPKOL,BPPGR,BPART,BPVAR,BPFARBE,BPGROTAB,BPMNG,BPMNG01,BPMNG02,BPMNG03,BPMNG04,BPMNG05,BPMNG06,BPMNG07,BPMNG08,BPMNG09,BPMNG10,BPMNG11,BPMNG12,BPMNG13,BPMNG14,BPMNG15,BPWRT,BPWRT01,BPWRT02,BPWRT03,BPWRT04,BPWRT05,BPWRT06,BPWRT07,BPWRT08,BPWRT09,BPWRT10,BPWRT11,BPWRT12,BPWRT13,BPWRT14,BPWRT15,BPSET, 
GTFIR,GTPBR,GTGROTAB,GTGROESS01,GTGROESS02,GTGROESS03,GTGROESS04,GTGROESS05,GTGROESS06,GTGROESS07,GTGROESS08,GTGROESS09,GTGROESS10,GTGROESS11,GTGROESS12,GTGROESS13,GTGROESS14,GTGROESS15,
isnull(case when ARMAR=1 then 'Elrolor ' when ARMAR=2 then 'Solrinia ' when ARMAR=3 then 'Olympia ' when ARMAR=4 then 'Opera ' when ARMAR=5 then 'Allalix ' when ARMAR=6 then 'Vivid ' end,'') + rtrim(ARBEZ) as ARBEZ,
ARKATSEITE, 'https://catalog.example/' + str(BPSAI,2,0) + '/' + case when ARMAR=1 then 'Elrolor' when ARMAR=2 then 'Solrinia' when ARMAR=3 then 'Olympia' when ARMAR=4 then 'Solrinia' when ARMAR=5 then 'Allalix' end  + '/katalog/#' + ltrim(str(ARKATSEITE)) as ARKATLINK,BTTEXT,FBBEZ 
from  {0}pos 
left join Groessentabelle on bpfir=gtfir and bppbr=gtpbr and bpgrotab=gtgrotab 
left join Artikel on bpsai=arsai and bpfir=arfir and bppbr=arpbr and bpkol=arkol and bpart=arart and bpvar=arvar 
left join {1}text on btusr=bpusr and btfir=bpfir and btbst=bpbst and btkey='ART' and btart=bpart and btvar=bpvar 
left join Farbe on bpfarbe=fbfarbe 
where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST 
order by 1, BPART, BPFARBE, BPGROTAB 
", Datei, Datei)
            ' In the position query both placeholders are Datei. SORTKEY joins the first two size
            ' labels after turning ' STA' into 'XSTA' and deleting the letters A to H, so '75 STA'
            ' becomes '75XST'. Rows are sorted by that key, then by article, colour and size
            ' table. ARBEZ carries a prefix chosen by ARMAR, and ARKATLINK is built from season,
            ' ARMAR and the catalog page.
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = parm_USR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = parm_FIR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = parm_BST
            ' The loop below reads columns by position, so the select list order matters: BPMNG01
            ' to BPMNG15 are columns 14 to 28, BPWRT01 to BPWRT15 are 30 to 44, and GTGROESS01 to
            ' GTGROESS15 are 49 to 63.
            reader = sqlcmd.ExecuteReader

            'Saison
            reader.Read()
            SAISON = sprache("Saison") & " " & sprache_SAI(getSAIBez(Dbget("BPSAI")))
            .Variables.Add("_SAISON", SAISON)

            ' Every field is registered with a placeholder value before the job starts; each row
            ' then replaces these values with its own data.
            .Fields.Add("BPSAI", 0)
            .Fields.Add("BPART", 0)
            .Fields.Add("BPFARBE", 0)
            .Fields.Add("BPSET", 0)
            .Fields.Add("BPARTBEZ", "")
            .Fields.Add("BPKATSEITE", 0)
            .Fields.Add("BPKATLINK", "")
            .Fields.Add("BPKDARTBEZ", "")
            .Fields.Add("BPFARBBEZ", " ")
            .Fields.Add("BPGROESORT", " ")
            .Fields.Add("BPGROESS01", " ")
            .Fields.Add("BPGROESS02", " ")
            .Fields.Add("BPGROESS03", " ")
            .Fields.Add("BPGROESS04", " ")
            .Fields.Add("BPGROESS05", " ")
            .Fields.Add("BPGROESS06", " ")
            .Fields.Add("BPGROESS07", " ")
            .Fields.Add("BPGROESS08", " ")
            .Fields.Add("BPGROESS09", " ")
            .Fields.Add("BPGROESS10", " ")
            .Fields.Add("BPGROESS11", " ")
            .Fields.Add("BPGROESS12", " ")
            .Fields.Add("BPGROESS13", " ")
            .Fields.Add("BPGROESS14", " ")
            .Fields.Add("BPGROESS15", " ")
            .Fields.Add("BPCUP", " ")
            .Fields.Add("BPMNG01", 0)
            .Fields.Add("BPMNG02", 0)
            .Fields.Add("BPMNG03", 0)
            .Fields.Add("BPMNG04", 0)
            .Fields.Add("BPMNG05", 0)
            .Fields.Add("BPMNG06", 0)
            .Fields.Add("BPMNG07", 0)
            .Fields.Add("BPMNG08", 0)
            .Fields.Add("BPMNG09", 0)
            .Fields.Add("BPMNG10", 0)
            .Fields.Add("BPMNG11", 0)
            .Fields.Add("BPMNG12", 0)
            .Fields.Add("BPMNG13", 0)
            .Fields.Add("BPMNG14", 0)
            .Fields.Add("BPMNG15", 0)
            .Fields.Add("POSMNG", Sum)
            .Fields.Add("TOTMNG", TOTMNG)
            .Fields.Add("TOTWRT", TOTNetWRT)
            .Fields.Add("POSWRT", TOTAusWRT)
            .Fields.Add("Preisstaffel", Preisstaffel)

            .Core.LlSetOption(CType(19, LlOption), 1)

            Dim iPrintJobStarted As Boolean = False
            ' vtTarget records the output target; only 'PRV' leads to the preview being displayed
            ' and its files deleted at the end.
            Dim vtTarget As String = "", strFilenameProject As String = "Bestellung.lst"

            Try
                .Core.LlSetOptionString(CType(18, LlOptionString), "PRN;PRV;PDF;MHTML;XLS")
                .Core.LlSetPrinterDefaultsDir(_PfadResourcen & "\")
                .Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")
                Select Case Modus
                    Case "Design"
                        .Core.LlPrintStart(CType(2, LlProject), strFilenameProject, CType(256, LlPrintMode))
                    Case "Vorschau"
                        vtTarget = "PRV"
                        .PreviewControl = LLpvw
                        ' Now.Ticks makes each preview file name unique, so repeated previews do
                        ' not write to the same file.
                        .Core.LlSetOptionString(CType(46, LlOptionString), "Bestellung_" + Now.Ticks.ToString() + ".LL")
                        .PreviewZoom = 100
                        .Core.LlPrintStart(CType(2, LlProject), strFilenameProject, CType(513, LlPrintMode))
                    Case "PDF"
                        .ExportOptions.Clear()
                        .ExportOptions.Add("Export.Target", "PDF")
                        ' The PDF is written quietly to the temp folder under a ticks-based name
                        ' and then shown.
                        .ExportOptions.Add("Export.File", "Bestellung_" + Now.Ticks.ToString() + ".pdf")
                        .ExportOptions.Add("Export.Path", My.Computer.FileSystem.SpecialDirectories.Temp & "\")
                        .ExportOptions.Add("Export.Quiet", "1")
                        .ExportOptions.Add("Export.ShowResult", "1")
                        .AutoShowPrintOptions = False
                        .AutoDestination = CType(2048, LlPrintMode)
                        .AutoShowPrintOptions = False
                        .NoParameterCheck = True
                        .AddVarsToFields = True
                        .Core.LlPrintStart(CType(2, LlProject), strFilenameProject, CType(2048, LlPrintMode))
                    ' Sends the result by mail with the mail dialog shown, so the user can change
                    ' the recipient and subject before sending.
                    Case "Mail"
                        vtTarget = "PDF"
                        .ExportOptions.Clear()
                        .ExportOptions.Add("Export.SendAsMail", "1")
                        .ExportOptions.Add("Export.Mail.To", "Max Mustermann <SMTP:bestellung@mail.example>")
                        .ExportOptions.Add("Export.Mail.Subject", "Bestellung")
                        .ExportOptions.Add("Export.Mail.ShowDialog", "1")
                        .ExportOptions.Add("Export.Mail.SendResultAs", "text/html")
                        .Core.LlPrintStart(CType(2, LlProject), strFilenameProject, CType(2048, LlPrintMode))
                    ' The printer path opens a progress box, presets PRN and shows the options
                    ' dialog. vtTarget then takes the target the user chose, so choosing preview
                    ' there also reaches the preview display at the end.
                    Case Else
                        .Core.LlPrintWithBoxStart(CType(2, LlProject), strFilenameProject, CType(2048, LlPrintMode), CType(2, LlBoxType), hPrint, "Drucken Bestellung...")
                        .Core.LlPrintSetOptionString(CType(2, LlPrintOptionString), "PRN")
                        .Core.LlPrintOptionsDialog(hPrint, sprache("Druckeinstellungen"))
                        vtTarget = .Core.LlPrintGetOptionString(CType(2, LlPrintOptionString))
                End Select

                ' Set only after a start call returns, so the Catch ends the job only when one is
                ' running.
                iPrintJobStarted = True

                ' Print

                While Not (.Core.LlPrint())
                End While

                Sum = 0
                TOTAusWRT = 0
                TOTMNG = 0
                TOTNetWRT = 0
                Preisstaffel = ""

                ' For each article, up to ten slots each hold a distinct unit price (PosMNGAR
                ' stores BPWRT values) together with the highest (ASC) and lowest (DESC) size
                ' label seen at that price. PosGROANZ counts the slots in use.
                Dim PosMNGAR(9) As Decimal
                Dim PosGROESortASC(9) As String
                Dim PosGROESortDESC(9) As String
                Dim PosGROANZ As Integer
                Dim PosGRO As Integer

                PosGROANZ = 0
                PosGRO = 0
                Dim lastART As Integer = 0
                Do
                    ' Slots are cleared only when BPART differs from the previous row, so
                    ' consecutive rows of one article, such as other colours, share and extend the
                    ' same tiers.
                    If Dbget("BPART") <> lastART Then
                        PosGRO = 0
                        Do
                            PosMNGAR(PosGRO) = 0
                            PosGROESortASC(PosGRO) = ""
                            PosGROESortDESC(PosGRO) = ""
                            PosGRO += 1
                        Loop While PosGRO <= 9
                        PosGRO = 0
                        PosGROANZ = 0
                        lastART = Dbget("BPART")
                    End If

                    .Fields.Add("BPSAI", Dbget("BPSAI"))
                    .Fields.Add("BPART", Dbget("BPART"))
                    .Fields.Add("BPFARBE", Dbget("BPFARBE"))
                    .Fields.Add("BPSET", Dbget("BPSET"))
                    .Fields.Add("BPARTBEZ", sprache(Dbget("ARBEZ").Trim))
                    .Fields.Add("BPKATSEITE", Dbget("ARKATSEITE"))
                    .Fields.Add("BPKATLINK", Dbget("ARKATLINK"))
                    .Fields.Add("BPKDARTBEZ", sprache(Dbget("BTTEXT").Trim))
                    .Fields.Add("BPFARBBEZ", sprache(Dbget("FBBEZ").Trim))
                    .Fields.Add("BPGROESORT", Dbget("SORTKEY"))
                    ' Size labels pass through extract_GROCUP with "G"; BPCUP takes the "C" result
                    ' of the first size label only.
                    .Fields.Add("BPGROESS01", extract_GROCUP(Dbget("GTGROESS01"), "G"))
                    .Fields.Add("BPGROESS02", extract_GROCUP(Dbget("GTGROESS02"), "G"))
                    .Fields.Add("BPGROESS03", extract_GROCUP(Dbget("GTGROESS03"), "G"))
                    .Fields.Add("BPGROESS04", extract_GROCUP(Dbget("GTGROESS04"), "G"))
                    .Fields.Add("BPGROESS05", extract_GROCUP(Dbget("GTGROESS05"), "G"))
                    .Fields.Add("BPGROESS06", extract_GROCUP(Dbget("GTGROESS06"), "G"))
                    .Fields.Add("BPGROESS07", extract_GROCUP(Dbget("GTGROESS07"), "G"))
                    .Fields.Add("BPGROESS08", extract_GROCUP(Dbget("GTGROESS08"), "G"))
                    .Fields.Add("BPGROESS09", extract_GROCUP(Dbget("GTGROESS09"), "G"))
                    .Fields.Add("BPGROESS10", extract_GROCUP(Dbget("GTGROESS10"), "G"))
                    .Fields.Add("BPGROESS11", extract_GROCUP(Dbget("GTGROESS11"), "G"))
                    .Fields.Add("BPGROESS12", extract_GROCUP(Dbget("GTGROESS12"), "G"))
                    .Fields.Add("BPGROESS13", extract_GROCUP(Dbget("GTGROESS13"), "G"))
                    .Fields.Add("BPGROESS14", extract_GROCUP(Dbget("GTGROESS14"), "G"))
                    .Fields.Add("BPGROESS15", extract_GROCUP(Dbget("GTGROESS15"), "G"))
                    .Fields.Add("BPCUP", extract_GROCUP(Dbget("GTGROESS01"), "C"))
                    .Fields.Add("BPMNG01", Dbget("BPMNG01"))
                    .Fields.Add("BPMNG02", Dbget("BPMNG02"))
                    .Fields.Add("BPMNG03", Dbget("BPMNG03"))
                    .Fields.Add("BPMNG04", Dbget("BPMNG04"))
                    .Fields.Add("BPMNG05", Dbget("BPMNG05"))
                    .Fields.Add("BPMNG06", Dbget("BPMNG06"))
                    .Fields.Add("BPMNG07", Dbget("BPMNG07"))
                    .Fields.Add("BPMNG08", Dbget("BPMNG08"))
                    .Fields.Add("BPMNG09", Dbget("BPMNG09"))
                    .Fields.Add("BPMNG10", Dbget("BPMNG10"))
                    .Fields.Add("BPMNG11", Dbget("BPMNG11"))
                    .Fields.Add("BPMNG12", Dbget("BPMNG12"))
                    .Fields.Add("BPMNG13", Dbget("BPMNG13"))
                    .Fields.Add("BPMNG14", Dbget("BPMNG14"))
                    .Fields.Add("BPMNG15", Dbget("BPMNG15"))

                    ' Row values restart at zero, while TOTMNG and TOTNetWRT keep growing over all
                    ' rows, so the TOT fields always hold totals up to and including the current
                    ' row.
                    Sum = 0
                    TOTAusWRT = 0

                    ' Each size slot with a positive quantity is added in. For i=14, the quantity
                    ' is BPMNG01, the price is column 30 (BPWRT01) and the label is column 49
                    ' (GTGROESS01). For example, quantities 2 and 3 at prices 10 and 12 give
                    ' POSMNG 5 and POSWRT 56.
                    For i = 14 To 28
                        If reader.GetValue(i) > 0 Then
                            Sum += reader.GetValue(i) 'POSMNG 
                            TOTMNG += reader.GetValue(i)
                            TOTAusWRT += reader.GetValue(i) * reader.GetDecimal(i + 16) 'BPWRT
                            TOTNetWRT += reader.GetValue(i) * reader.GetDecimal(i + 16) 'BPWRT

                            ' IndexOf looks for a slot already holding this price. On a hit, the
                            ' label range is widened by string comparison, with ASC keeping the
                            ' greater label and DESC the smaller, so '100' sorts before '98'. On a
                            ' miss, a new slot takes the price and the label as both ends.
                            PosGRO = Array.IndexOf(PosMNGAR, reader.GetDecimal(i + 16))
                            If PosGRO >= 0 Then
                                If PosGROESortASC(PosGRO) < extract_GROCUP(reader.GetString(i + 35), "G").TrimEnd Then PosGROESortASC(PosGRO) = extract_GROCUP(reader.GetString(i + 35), "G").TrimEnd
                                If PosGROESortDESC(PosGRO) > extract_GROCUP(reader.GetString(i + 35), "G").TrimEnd Then PosGROESortDESC(PosGRO) = extract_GROCUP(reader.GetString(i + 35), "G").TrimEnd
                            Else
                                PosMNGAR(PosGROANZ) = reader.GetDecimal(i + 16)
                                PosGROESortASC(PosGROANZ) = extract_GROCUP(reader.GetString(i + 35), "G").TrimEnd
                                PosGROESortDESC(PosGROANZ) = extract_GROCUP(reader.GetString(i + 35), "G").TrimEnd
                                PosGROANZ += 1
                            End If
                        End If
                    Next i

                    .Fields.Add("POSMNG", Sum)
                    .Fields.Add("POSWRT", TOTAusWRT)
                    .Fields.Add("TOTMNG", TOTMNG)
                    .Fields.Add("TOTWRT", TOTNetWRT)

                    ' Each used slot is written as 'low-high=price currency', or as 'label=price
                    ' currency' when both ends match, and slots are separated by commas. For
                    ' example, sizes 36 and 38 at price P1 and size 40 at P2, with EUR, end up as
                    ' '36-38=P1 €, 40=P2 €'.
                    Preisstaffel = ""
                    PosGRO = 0
                    Do
                        If PosMNGAR(PosGRO) > 0 Then
                            If Preisstaffel <> "" Then Preisstaffel += ", "
                            If PosGROESortDESC(PosGRO) <> PosGROESortASC(PosGRO) Then Preisstaffel += PosGROESortDESC(PosGRO) & "-"
                            Preisstaffel += PosGROESortASC(PosGRO) & "=" & PosMNGAR(PosGRO).ToString & " " & ArtCURS
                        End If
                        PosGRO += 1
                    Loop While PosGRO <= 9

                    ' The recommended retail price is looked up by BPSAI, BPFIR, BPPBR, BPKOL,
                    ' BPART and BPVAR (columns 5, 2, 6, 7, 9 and 10) together with the head's
                    ' country, price list and currency, using the open connection.
                    If _showUVP = True Then
                        UVPpreis = get_VKPreis(reader.GetValue(5), reader.GetValue(2), reader.GetValue(6), reader.GetValue(7), reader.GetValue(9), reader.GetValue(10), ArtLND, ArtPRL, ArtCURS, cn)
                    Else
                        UVPpreis = ""
                    End If
                    If Not UVPpreis = "" Then Preisstaffel += "; UVP: " & UVPpreis

                    ' Currency codes become symbols, and the size tokens 'ORIG' and 'STA' are
                    ' dropped together with their '=' so only the price remains for them.
                    Preisstaffel = Preisstaffel.Replace("EUR", "€")
                    Preisstaffel = Preisstaffel.Replace("USD", "$")
                    Preisstaffel = Preisstaffel.Replace("ORIG=", "")
                    Preisstaffel = Preisstaffel.Replace("STA=", "")

                    .Fields.Add("Preisstaffel", Preisstaffel)
                    ' While LlPrintFields returns -998, LlPrint is called and the same row is sent
                    ' again.
                    Do While .Core.LlPrintFields = -998
                        .Core.LlPrint()
                    Loop
                    ' In design mode only the first row is sent; the designer then opens with that
                    ' data, and the method returns without running LlPrintFieldsEnd or LlPrintEnd.
                    If Modus = "Design" Then
                        .Core.LlDefineLayout(hPrint, "Design Bestellung", CType(2, LlProject), strFilenameProject)
                        reader.Close()
                        cn.Close()
                        Exit Sub
                    End If
                Loop While reader.Read()

                ' The closing call is repeated for as long as it returns -998.
                Do While .Core.LlPrintFieldsEnd = -998
                Loop

                ' Ends the job and, for a preview target, shows the preview and then removes its
                ' temporary files.
                .Core.LlPrintEnd(hPrint)

                If vtTarget = "PRV" Then
                    .Core.LlPreviewDisplay(strFilenameProject, "", hPrint)
                    .Core.LlPreviewDeleteFiles(strFilenameProject, "")
                End If
            Catch ex As Exception
                ' The error is shown, and a running job is ended so ListLabel is not left
                ' mid-print.
                MsgBox(ex.Message)
                If iPrintJobStarted Then
                    .Core.LlPrintEnd(hPrint)
                End If
            End Try
        End With
        ' Runs after the With block, including after a caught exception; the connection is closed
        ' whether or not it was opened.
        reader.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Prints one customer data sheet identified by user, firm, product area, customer number and
    ''' capture date. Modus chooses Design, Vorschau or, for any other value, the printer dialog,
    ''' and it opens no connection of its own.
    ''' </summary>
    Sub drucken_AISKunden(ByVal parm_USR As Integer, ByVal parm_FIR As Integer, ByVal parm_PBR As Integer, ByVal parm_KDN As Integer, ByVal ERFDAT As Date, ByVal Modus As String, ByVal Optional LLpvw As ListLabelPreviewControl = Nothing)
        Dim hPrint As IntPtr
        Dim Kopf01, Kopf02, Kopf03 As String
        Dim KDNR, KDNRBem, VertreterNr, Produktbereiche, RCHAnschrift, LIFAnschrift, Name, Name2, Strasse, UID As String
        Dim Name3, Ansprechpartner, LPO, PLZ, ORT, Tel, Fax, email, mailinfo, URL, Verband, MitgliedTxt, Kundengruppe, Klassifizierung, Postfachadresse, Bonitaet, Bemerkung, AISUSRINFO, KDInfo As String
        Dim Mitglied As Integer
        Dim KGR As String

        ' Fixed German captions; most pass through sprache when they are added as variables.
        Kopf01 = "Kundendatenblatt"
        Kopf02 = ""
        Kopf03 = "ELROLOR  SOLRINIA  OLYMPIA  OPERA"
        KDNR = "Kd-Nr"
        KDNRBem = "(wenn bereits vorhanden)"
        VertreterNr = "Vertreter"
        Produktbereiche = "Produktbereich"
        RCHAnschrift = "Rechnungsanschrift"
        LIFAnschrift = "Lieferanschrift"
        Name = "Name"
        Name2 = "Name 2"
        Name3 = "Name 3"
        Strasse = "Straße"
        UID = "Ust-Ident-Nr."
        Ansprechpartner = "Ansprechpartner"
        LPO = sprache("Land") & "/" & sprache("PLZ") & "/" & sprache("Ort")
        PLZ = "PLZ"
        ORT = "Ort"
        Tel = "Telefon"
        Fax = "Fax"
        email = "E-Mail"
        mailinfo = "Kunde wünscht Informationen per Mail"
        URL = "Internet: http://"
        Verband = "Verband"
        MitgliedTxt = "Mitglied"
        Kundengruppe = "Kundengruppe"
        Klassifizierung = "Klassifizierung"
        Postfachadresse = "Postfachadresse"
        Bonitaet = "Bonität"
        Bemerkung = "Bemerkung"
        AISUSRINFO = "AIS " & sprache("Benutzer")
        KDInfo = "(Bemerkung wird permanent als Kundeninformation gespeichert)"

        ' In demo or design mode with customer 0, the first AISKUNDEN row for _AISUSR and _FIR is
        ' used, and its key columns overwrite all five parameters, including the user and firm
        ' passed in.
        If Modus = "Demodruck" Or Modus = "Design" Then
            'letztes Kundendatenblatt laden zur Anzeige
            If parm_KDN = 0 Then
                sqlcmd.CommandText = "select TOP 1 K2USR,K2FIR,K2PBR,K2KDN,K2ERFDAT from AISKUNDEN where K2USR=@USR and K2FIR=@FIR"
                sqlcmd.Parameters.Clear()
                sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = _AISUSR
                sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
                reader = sqlcmd.ExecuteReader
                If reader.Read = False Then
                    reader.Close()
                    MsgBox("Keine erfassten Kundendatenblätter vorhanden!")
                    Exit Sub
                End If
                parm_USR = Dbget("K2USR")
                parm_FIR = Dbget("K2FIR")
                parm_PBR = Dbget("K2PBR")
                parm_KDN = Dbget("K2KDN")
                ERFDAT = Dbget("K2ERFDAT")
            End If
            reader.Close()
        End If

        ' A local instance kept separate from the module's LL, so an order print and a data sheet
        ' do not share state.
        Dim llKunden As ListLabel
        llKunden = New ListLabel

        With llKunden
            .CompressStorage = True 'This trick saves up to 90% disk space in the repository
            .DebugLogFilePath = Nothing
            If Not Check_Development() Then llKunden.LicensingInfo = "YOUR_LICENSING_INFO"
            .PreviewControl = Nothing
            .XlatVarNames = False
            ' Selects exactly one sheet by its five-part key; ERFDAT is compared as a DateTime, so
            ' its time part has to match too.
            sqlcmd.CommandText = "select * from AISKunden where K2USR=@USR and K2FIR=@FIR and K2PBR=@PBR and K2KDN=@KDN and K2ERFDAT=@ERFDAT"
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = parm_USR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = parm_FIR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBR", SqlDbType.Int)).Value = parm_PBR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = parm_KDN
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ERFDAT", SqlDbType.DateTime)).Value = ERFDAT

            reader = sqlcmd.ExecuteReader
            ' With no matching row the user is told and nothing is printed.
            If reader.Read = False Then
                reader.Close()
                MsgBox("Keine erfasste Kundendatenblätter vorhanden!")
                Exit Sub
            End If
            DefineVars(llKunden, reader)
            .Variables.Add("_Kopf01", sprache(Kopf01))
            .Variables.Add("_Kopf02", sprache(Kopf02))
            .Variables.Add("_Kopf03", sprache(Kopf03))
            .Variables.Add("_KDNR", sprache(KDNR))
            .Variables.Add("_KDNRBem", sprache(KDNRBem))
            .Variables.Add("_VertreterNr", sprache(VertreterNr))
            .Variables.Add("_Produktbereiche", sprache(Produktbereiche))
            .Variables.Add("_RCHAnschrift", sprache(RCHAnschrift))
            .Variables.Add("_LIFAnschrift", sprache(LIFAnschrift))
            .Variables.Add("_Name", sprache(Name))
            .Variables.Add("_Name2", sprache(Name2))
            .Variables.Add("_Name3", sprache(Name3))
            .Variables.Add("_Strasse", sprache(Strasse))
            .Variables.Add("_UID", sprache(UID))
            .Variables.Add("_Ansprechpartner", sprache(Ansprechpartner))
            .Variables.Add("_LPO", LPO)
            .Variables.Add("_PLZ", sprache(PLZ))
            .Variables.Add("_ORT", sprache(ORT))
            .Variables.Add("_Tel", sprache(Tel))
            .Variables.Add("_Fax", sprache(Fax))
            .Variables.Add("_email", sprache(email))
            .Variables.Add("_mailinfo", sprache(mailinfo))
            .Variables.Add("_URL", sprache(URL))
            .Variables.Add("_Verband", sprache(Verband))
            .Variables.Add("_Mitglied", sprache(MitgliedTxt))
            .Variables.Add("_Kundengruppe", sprache(Kundengruppe))
            .Variables.Add("_Postfachadresse", sprache(Postfachadresse))
            .Variables.Add("_Bemerkung", sprache(Bemerkung))
            .Variables.Add("_AISUSRINFO", AISUSRINFO)
            .Variables.Add("_KDInfo", sprache(KDInfo))

            ' Columns 29 and 30 are read by position from SELECT *, so they depend on the column
            ' order of AISKunden; they must be read before the reader is closed. The decimal
            ' member count is narrowed into the Integer Mitglied.
            KGR = reader.GetString(29)
            Mitglied = reader.GetDecimal(30)
            reader.Close()
            ' The customer-group code from column 29 is turned into its description by getKGRBez.
            .Variables.Add("_KDGRPBez", getKGRBez(KGR))

            ' The logo file name follows the firm, so firm 3 loads Logo-3.jpg from the application
            ' folder.
            .Variables.Add("logo", Drawing.Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Logo-" & parm_FIR.ToString & ".jpg")))
            .Variables.Add("_Vertreter", _VTR)
            .Variables.Add("_Benutzer", _Benutzer)

            .Core.LlSetOption(CType(33, LlOption), 1)
            .Core.LlSetOption(CType(19, LlOption), 1)

            Dim iPrintJobStarted As Boolean = False
            Dim vtTarget As String = "", strFilenameProject As String = "Kundendatenblatt.lst"

            Try
                .Core.LlSetOption(CType(25, LlOption), 100)
                .Core.LlSetOptionString(CType(18, LlOptionString), "PRN;PRV;PDF;MHTML;XLS")
                ' Design opens the designer straight away, before any print start, and returns;
                ' Vorschau renders into LLpvw, and every other Modus goes through the printer
                ' dialog.
                Select Case Modus
                    Case "Design"
                        .Core.LlDefineLayout(hPrint, "Design Bestellung", CType(2, LlProject), strFilenameProject)
                        Exit Sub
                    Case "Vorschau"
                        vtTarget = "PRV"
                        .PreviewControl = LLpvw
                        .Core.LlPrintStart(CType(2, LlProject), strFilenameProject, CType(513, LlPrintMode))
                    Case Else
                        .Core.LlPrintWithBoxStart(CType(2, LlProject), strFilenameProject, CType(2048, LlPrintMode), CType(2, LlBoxType), hPrint, "Drucken Kundendatenblatt...")
                        .Core.LlPrintSetOptionString(CType(2, LlPrintOptionString), "PRN")
                        .Core.LlPrintOptionsDialog(hPrint, sprache("Druckeinstellungen"))
                        vtTarget = .Core.LlPrintGetOptionString(CType(2, LlPrintOptionString))
                End Select
                iPrintJobStarted = True

                While Not (.Core.LlPrint())
                End While

                ' Only one record is printed: the sheet is made of variables, so a single
                ' LlPrintFields pass follows, repeated with LlPrint while it returns -998.
                Do While .Core.LlPrintFields = -998
                    .Core.LlPrint()
                Loop
                If Modus = "Design" Then
                    .Core.LlDefineLayout(hPrint, "Design Kundendatenblatt", CType(2, LlProject), strFilenameProject)
                    reader.Close()
                    Exit Sub
                Else
                    ' The job is closed, and for a preview target the preview is shown and its
                    ' files are deleted.
                    Do While .Core.LlPrintFieldsEnd = -998
                    Loop
                    .Core.LlPrintEnd(0)

                    If vtTarget = "PRV" Then
                        .Core.LlPreviewDisplay(strFilenameProject, "", hPrint)
                        .Core.LlPreviewDeleteFiles(strFilenameProject, "")
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                ' The error is shown and a started job is ended.
                If iPrintJobStarted Then
                    .Core.LlPrintEnd(0)
                End If
            End Try
        End With
        ' Closes the reader after the With block, including after a caught exception.
        reader.Close()
    End Sub

End Module
End Namespace
