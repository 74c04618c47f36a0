' AISUtils: the program's shared session state, settings (ini and layout), database access,
' lookup lists and administration helpers. Written from the callers in the program's own files.
Namespace AIS

' Events of the order control and the modules (ctlBestellung and others declare their events
' with these types; classes that need another signature nest their own delegate).
Public Delegate Sub show_AISModulEventHandler(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)
Public Delegate Sub chg_TitelEventHandler(ByVal Titel As String, ByVal CtlNr As Integer)
Public Delegate Sub end_ctlBSTEventHandler(ByVal CtlNr As Integer)
Public Delegate Sub aktualisieren_BestellungenEventHandler(ByVal CtlNr As Integer)

Partial Public Module AISUtils

#Region "Sitzung und Benutzer"
    Public _AISVersion As String = ""
    Public _AISStatus As String = ""
    Public _AISUmgebung As String = ""
    Public _Benutzer As String = ""
    Public _Kennwort As String = ""
    Public _Benutzername As String = ""
    Public _AISUSR As Integer = 0
    Public _AISGruppe As Integer = 0
    Public _Berechtigung As String = ""
    Public _FilterFIR As String = ""
    Public _FilterVTR As String = ""
    Public _SaveLogin As Boolean = False
    Public _LastBackup As Date = #1/1/1980#
    Public _LastDataDownload As String = ""
    Public _AISDatenstand As String = ""
    Public _FIR As Integer = 1
    Public _FIRNAM As String = ""
    Public _VTR As Integer = 0
    Public _VTRNAM As String = ""
    Public _WAE As String = "€"
    Public _PGR_Werbung As Integer = 950
    Public _BildTyp As String = ".jpg"
    Public _SPR As String = "DE"
    Public _showUVP As Boolean = True
    Public _LLDesigner As Boolean = False
    Public _Backcolor As Color = Color.White
    Public _BackgroundImage As Image = Nothing
    Public _VisualStyleTDB As Integer = 0
    ' The open main window (frmAnmeldung stores it here after the login).
    Public frmAIS As Form
#End Region

#Region "Pfade"
    Public _PfadBilder As String = ""
    Public _Pfad360 As String = ""
    Public _PfadResourcen As String = ""
    Public _PfadTransfer As String = ""
    Public _PfadBackup As String = ""
    Public _PfadDownload As String = ""
    Public _PfadCDHWinner As String = ""
    Public _PfadSQL As String = ""
#End Region

#Region "Einstellungen"
    Private dsIniDaten As New dsINI
    Private dsLayoutDaten As New dsLayout
    Public DxGridLayout As New clsDXGridLayout

    ''' <summary>The single Anwendung row of the ini file.</summary>
    Public ReadOnly Property AnwendungsSettings As dsINI.AnwendungRow
        Get
            If dsIniDaten.Anwendung.Count = 0 Then dsIniDaten.Anwendung.AddAnwendungRow(neue_Anwendung)
            Return dsIniDaten.Anwendung(0)
        End Get
    End Property

    ''' <summary>The single Layout row (window positions, login picture, colour).</summary>
    Public ReadOnly Property LayoutSettings As dsLayout.LayoutRow
        Get
            If dsLayoutDaten.Layout.Count = 0 Then dsLayoutDaten.Layout.AddLayoutRow(dsLayoutDaten.Layout.NewLayoutRow)
            Return dsLayoutDaten.Layout(0)
        End Get
    End Property

    ''' <summary>
    ''' Folder of the ini and layout files: beside the program, or the folder named by the
    ''' environment variable AIS_INIPATH.
    ''' </summary>
    Private Function IniPfad() As String
        Dim p As String = Environment.GetEnvironmentVariable("AIS_INIPATH")
        If String.IsNullOrEmpty(p) Then p = My.Application.Info.DirectoryPath
        Return p
    End Function

    Private Function IniDatei() As String
        Return IO.Path.Combine(IniPfad, "AIS.ini")
    End Function

    Private Function LayoutDatei() As String
        Return IO.Path.Combine(IniPfad, "AIS.layout")
    End Function

    ' Paths from the ini are written with "\"; on a system with another separator they are mapped.
    Friend Function nativ(ByVal Pfad As String) As String
        If Pfad Is Nothing Then Return ""
        If IO.Path.DirectorySeparatorChar = "\"c Then Return Pfad
        Return Pfad.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

    Private Function mitTrenner(ByVal Pfad As String) As String
        If Pfad Is Nothing OrElse Pfad = "" Then Return ""
        If Pfad.EndsWith("\") OrElse Pfad.EndsWith("/") Then Return Pfad
        Return Pfad & IO.Path.DirectorySeparatorChar
    End Function

    ' Settings the typed ini lacks: the SQL login, the SQL data folder, the FTP server and the
    ' state column switch. They are stored in the same Anwendung row.
    Private Sub ini_Zusatzspalten()
        Dim t As DataTable = dsIniDaten.Anwendung
        If Not t.Columns.Contains("SQLUser") Then t.Columns.Add("SQLUser", GetType(String)).DefaultValue = "ais"
        If Not t.Columns.Contains("SQLPassword") Then t.Columns.Add("SQLPassword", GetType(String)).DefaultValue = "ais"
        If Not t.Columns.Contains("pathSQL") Then t.Columns.Add("pathSQL", GetType(String)).DefaultValue = ""
        If Not t.Columns.Contains("FTPServer") Then t.Columns.Add("FTPServer", GetType(String)).DefaultValue = "127.0.0.1"
        If Not t.Columns.Contains("showStaat") Then t.Columns.Add("showStaat", GetType(Boolean)).DefaultValue = False
        If Not t.Columns.Contains("URLOnlineKataloge") Then t.Columns.Add("URLOnlineKataloge", GetType(String)).DefaultValue = ""
        If Not t.Columns.Contains("KartenURL") Then t.Columns.Add("KartenURL", GetType(String)).DefaultValue = ""
        If Not t.Columns.Contains("B2BURL") Then t.Columns.Add("B2BURL", GetType(String)).DefaultValue = ""
        If Not t.Columns.Contains("AdminUser") Then t.Columns.Add("AdminUser", GetType(String)).DefaultValue = ""
        If Not t.Columns.Contains("AdminPassword") Then t.Columns.Add("AdminPassword", GetType(String)).DefaultValue = ""
    End Sub

    Private Function ini_Wert(ByVal Spalte As String) As Object
        Dim v As Object = AnwendungsSettings(Spalte)
        If IsDBNull(v) Then Return dsIniDaten.Anwendung.Columns(Spalte).DefaultValue
        Return v
    End Function

    ''' <summary>A text setting of the ini (an address, say); Vorgabe where it is empty.</summary>
    Public Function ini_Text(ByVal Spalte As String, ByVal Vorgabe As String) As String
        Dim v As String = CStr(ini_Wert(Spalte)).Trim
        Return If(v = "", Vorgabe, v)
    End Function

    ' A new Anwendung row with folders beside the program and the local SQL Server.
    Private Function neue_Anwendung() As dsINI.AnwendungRow
        ini_Zusatzspalten()
        Dim row As dsINI.AnwendungRow = dsIniDaten.Anwendung.NewAnwendungRow
        Dim basis As String = My.Application.Info.DirectoryPath
        Dim s As Char = IO.Path.DirectorySeparatorChar
        row.Version = _AISVersion
        row.SQLServer = "127.0.0.1,14330"
        row.SQLDatenbank = "AIS212"
        row.pathPicture = IO.Path.Combine(basis, "Bilder") & s
        row.path360 = IO.Path.Combine(basis, "360") & s
        row.pathResource = IO.Path.Combine(basis, "Resourcen") & s
        row.pathTransfer = IO.Path.Combine(basis, "Transfer") & s
        row.pathBackup = IO.Path.Combine(basis, "Backup") & s
        row.pathDownload = IO.Path.Combine(basis, "Download") & s
        row.pathCDHWinner = IO.Path.Combine(basis, "CDH") & s
        row("pathSQL") = IO.Path.Combine(basis, "SQL") & s
        Return row
    End Function

    ''' <summary>Reads the ini file (a dsINI XML file) and sets the session fields and paths.</summary>
    Public Sub loadIni()
        Try
            dsIniDaten = New dsINI
            ini_Zusatzspalten()
            If IO.File.Exists(IniDatei) Then dsIniDaten.ReadXml(IniDatei)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "loadIni")
        End Try
        If dsIniDaten.Anwendung.Count = 0 Then
            dsIniDaten.Anwendung.AddAnwendungRow(neue_Anwendung)
            For Each p As String In {AnwendungsSettings.pathPicture, AnwendungsSettings.path360, AnwendungsSettings.pathResource,
                                     AnwendungsSettings.pathTransfer, AnwendungsSettings.pathBackup, AnwendungsSettings.pathDownload, CStr(ini_Wert("pathSQL"))}
                Try
                    IO.Directory.CreateDirectory(nativ(p))
                Catch
                End Try
            Next
            saveIni()
        Else
            ' Settings missing in the file get the values of a new row.
            Dim neu As dsINI.AnwendungRow = neue_Anwendung()
            For Each col As DataColumn In dsIniDaten.Anwendung.Columns
                If IsDBNull(AnwendungsSettings(col)) Then AnwendungsSettings(col) = neu(col)
            Next
        End If

        With AnwendungsSettings
            _PfadBilder = mitTrenner(.pathPicture)
            _Pfad360 = mitTrenner(.path360)
            _PfadResourcen = mitTrenner(.pathResource)
            _PfadTransfer = mitTrenner(.pathTransfer)
            _PfadBackup = mitTrenner(.pathBackup)
            _PfadDownload = mitTrenner(.pathDownload)
            _PfadCDHWinner = mitTrenner(.pathCDHWinner)
            _PfadSQL = mitTrenner(CStr(ini_Wert("pathSQL")))
            _SPR = .Language.Trim.ToUpper
            If _SPR = "" Then _SPR = "DE"
            _showUVP = .showUVP
            _FIR = .FIR
            _VTR = .VTR
            _AISUmgebung = .SQLDatenbank
            _SaveLogin = .AutoLogin
            If .AutoLogin AndAlso .User <> "" Then
                _Benutzer = .User
                _Kennwort = .Password
            End If
            _LastDataDownload = .LastDownload.ToString
            _LastBackup = .LastBackup
        End With
    End Sub

    ''' <summary>Writes the session values back into the ini file.</summary>
    Public Sub saveIni()
        Try
            With AnwendungsSettings
                .Version = _AISVersion
                If _AISUmgebung <> "" Then .SQLDatenbank = _AISUmgebung
                .AutoLogin = _SaveLogin
                If _SaveLogin Then
                    .User = _Benutzer
                    .Password = _Kennwort
                End If
                If _LastBackup > .LastBackup Then .LastBackup = _LastBackup
                .VTR = _VTR
                .Language = _SPR
            End With
            dsIniDaten.WriteXml(IniDatei)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "saveIni")
        End Try
    End Sub

    ''' <summary>Reads the layout file and sets the colour of the modules.</summary>
    Public Sub loadLayout()
        Try
            dsLayoutDaten = New dsLayout
            If IO.File.Exists(LayoutDatei) Then dsLayoutDaten.ReadXml(LayoutDatei)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "loadLayout")
        End Try
        Try
            _Backcolor = Color.FromArgb(CInt(LayoutSettings.Backcolor))
        Catch
            _Backcolor = Color.White
        End Try
    End Sub

    ''' <summary>Writes the layout row and the grid layouts.</summary>
    Public Sub saveLayout()
        Try
            LayoutSettings.Backcolor = _Backcolor.ToArgb
            dsLayoutDaten.WriteXml(LayoutDatei)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "saveLayout")
        End Try
        DxGridLayout.SaveLayout()
    End Sub
#End Region

#Region "Sprache"
    Public Messages As New dsAIS.MessagesDataTable
    Public Words As New dsAIS.WordsDataTable

    ''' <summary>
    ''' Loads the language tables from Sprachen.xml in the resource folder (a dsAIS file with the
    ''' tables Messages and Words). German needs no tables.
    ''' </summary>
    Public Sub loadSprachen()
        Dim datei As String = nativ(_PfadResourcen & "Sprachen.xml")
        Try
            If IO.File.Exists(datei) Then
                Dim ds As New dsAIS
                ds.ReadXml(datei)
                Messages = ds.Messages
                Words = ds.Words
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "loadSprachen")
        End Try
    End Sub

    ''' <summary>The text without its digits: "Serie 12" gives "Serie".</summary>
    Public Function ohneZahl(ByVal txt As String) As String
        Dim sb As New Text.StringBuilder
        For Each c As Char In txt
            If Not Char.IsDigit(c) Then sb.Append(c)
        Next
        Return sb.ToString.Trim
    End Function
#End Region

#Region "Datenbank"
    Public _sqlcon As New SqlClient.SqlConnection
    Public _connect As String = ""
    Public sqlcmd As SqlClient.SqlCommand
    Public reader As SqlClient.SqlDataReader
    Public reader2 As SqlClient.SqlDataReader
    Public datenadapter As New SqlClient.SqlDataAdapter

    ''' <summary>Connection string to a database of the configured server with the SQL login of the ini.</summary>
    Private Function Verbindung(ByVal Datenbank As String) As String
        Dim csb As New SqlClient.SqlConnectionStringBuilder
        Dim server As String = AnwendungsSettings.SQLServer
        If server = "" Then server = "127.0.0.1,14330"
        csb.DataSource = server
        csb.InitialCatalog = Datenbank
        csb.UserID = CStr(ini_Wert("SQLUser"))
        csb.Password = CStr(ini_Wert("SQLPassword"))
        csb.MultipleActiveResultSets = True
        Return csb.ConnectionString
    End Function

    ''' <summary>
    ''' "Open" connects _sqlcon to the database (the same object is reused), "Close" closes it,
    ''' "Delete" detaches the database from the server. A result starting with "&gt;" is an error.
    ''' </summary>
    Public Function DBConnect(ByVal Modus As String, ByVal Datenbank As String) As String
        Try
            Select Case Modus
                Case "Open"
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    If _sqlcon.State <> ConnectionState.Closed Then _sqlcon.Close()
                    _connect = Verbindung(Datenbank)
                    _sqlcon.ConnectionString = _connect
                    _sqlcon.Open()
                    If sqlcmd Is Nothing Then sqlcmd = New SqlClient.SqlCommand
                    sqlcmd.Connection = _sqlcon
                    If Datenbank.ToLower <> "master" Then load_Stammdaten()
                    Return "Verbindung zu " & Datenbank & " hergestellt"
                Case "Close"
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    _sqlcon.Close()
                    Return "Verbindung geschlossen"
                Case "Delete"
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    _sqlcon.Close()
                    SqlClient.SqlConnection.ClearAllPools()
                    Using con As New SqlClient.SqlConnection(Verbindung("master"))
                        con.Open()
                        Using cmd As New SqlClient.SqlCommand("sp_detach_db", con)
                            cmd.CommandType = CommandType.StoredProcedure
                            cmd.Parameters.Add(New SqlClient.SqlParameter("@dbname", SqlDbType.NVarChar)).Value = Datenbank
                            cmd.ExecuteNonQuery()
                        End Using
                    End Using
                    Return "Datenbank " & Datenbank & " abgehängt"
                Case Else
                    Return ">Unbekannter Modus " & Modus
            End Select
        Catch ex As Exception
            Return ">" & ex.Message
        End Try
    End Function

    ''' <summary>Runs a statement on the server (master); returns a status or the error text.</summary>
    Public Function runsql(ByVal sql As String) As String
        Try
            Using con As New SqlClient.SqlConnection(Verbindung("master"))
                con.Open()
                Using cmd As New SqlClient.SqlCommand(sql, con)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return "ok"
        Catch ex As Exception
            Return ">" & ex.Message
        End Try
    End Function

    ''' <summary>Attaches a database file to the server (sp_attach_db); returns a status or the error text.</summary>
    Public Function attach_DB(ByVal Datenbank As String, ByVal Datei As String) As String
        Try
            Using con As New SqlClient.SqlConnection(Verbindung("master"))
                con.Open()
                Using cmd As New SqlClient.SqlCommand("sp_attach_db", con)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.Add(Par("@dbname", SqlDbType.NVarChar, Datenbank))
                    cmd.Parameters.Add(Par("@filename1", SqlDbType.NVarChar, Datei))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return "Datenbank " & Datenbank & " angehängt"
        Catch ex As Exception
            Return ">" & ex.Message
        End Try
    End Function

    ' A column of a reader; DBNull gives "" for text, 0 for numbers, Date.MinValue for dates.
    Private Function Feldwert(ByVal rd As SqlClient.SqlDataReader, ByVal Feld As String, ByVal Formatierung As String) As Object
        Dim i As Integer = rd.GetOrdinal(Feld)
        Dim v As Object = rd.GetValue(i)
        If IsDBNull(v) Then
            Dim t As Type = rd.GetFieldType(i)
            If t Is GetType(Date) Then
                v = Date.MinValue
            ElseIf t Is GetType(Boolean) Then
                v = False
            ElseIf t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse
                   t Is GetType(Short) OrElse t Is GetType(Long) OrElse t Is GetType(Byte) Then
                v = Convert.ChangeType(0, t)
            Else
                v = ""
            End If
        End If
        If Formatierung <> "" Then Return Format(v, Formatierung)
        Return v
    End Function

    Public Function Dbget(ByVal Feld As String, Optional ByVal Formatierung As String = "") As Object
        Return Feldwert(reader, Feld, Formatierung)
    End Function

    Public Function dbget2(ByVal Feld As String, Optional ByVal Formatierung As String = "") As Object
        Return Feldwert(reader2, Feld, Formatierung)
    End Function

    ' One value from the current database on a connection of its own (the shared reader may be open).
    Private Function Abfrage(ByVal sql As String, ParamArray Parameter() As SqlClient.SqlParameter) As Object
        Using con As New SqlClient.SqlConnection(_connect)
            con.Open()
            Using cmd As New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddRange(Parameter)
                Return cmd.ExecuteScalar
            End Using
        End Using
    End Function

    Private Function Par(ByVal Name As String, ByVal Typ As SqlDbType, ByVal Wert As Object) As SqlClient.SqlParameter
        Dim p As New SqlClient.SqlParameter(Name, Typ)
        p.Value = Wert
        Return p
    End Function

    ' Rows of a query into a DataTable on a connection of its own.
    Private Function Tabelle(ByVal sql As String, ParamArray Parameter() As SqlClient.SqlParameter) As DataTable
        Dim t As New DataTable
        Using con As New SqlClient.SqlConnection(_connect)
            Using da As New SqlClient.SqlDataAdapter(sql, con)
                da.SelectCommand.Parameters.AddRange(Parameter)
                da.Fill(t)
            End Using
        End Using
        Return t
    End Function
#End Region

#Region "Nachschlagelisten"
    Public dicSAIKZ As New Dictionary(Of Integer, String)
    Public dicSAI As New Dictionary(Of Integer, String)
    Public dicMAR As New Dictionary(Of Integer, String)
    Public dicPBR As New Dictionary(Of Integer, String)
    Public dicPBR2 As New Dictionary(Of Integer, String)
    Public dicPGR As New Dictionary(Of String, String)
    Public dicAEW As New Dictionary(Of Integer, String)
    Public dicUSR As New Dictionary(Of Integer, String)
    Public dicSER As New Dictionary(Of Integer, String)
    Public dicFibuText As New Dictionary(Of String, String)
    Public dicZahlbed As New Dictionary(Of String, String)
    Public dicQualTooltipp As New Dictionary(Of String, String)
    Public dicQualTooltipp_EN As New Dictionary(Of String, String)
    Public dicMEMMng As New Dictionary(Of String, Integer)

    ' Fills a dictionary from the first two columns of a query; a failing query leaves it empty.
    Private Sub fill_DIC(Of TKey, TValue)(ByVal dic As Dictionary(Of TKey, TValue), ByVal sql As String)
        dic.Clear()
        Try
            For Each r As DataRow In Tabelle(sql).Rows
                If IsDBNull(r(0)) Then Continue For
                Dim k As TKey = CType(Convert.ChangeType(If(TypeOf r(0) Is String, CStr(r(0)).Trim, r(0)), GetType(TKey)), TKey)
                Dim v As Object = If(IsDBNull(r(1)), "", r(1))
                If TypeOf v Is String Then v = CStr(v).Trim
                dic(k) = CType(Convert.ChangeType(v, GetType(TValue)), TValue)
            Next
        Catch
        End Try
    End Sub

    ''' <summary>Loads the lookup lists and the company and representative names of the open database.</summary>
    Private Sub load_Stammdaten()
        fill_DIC(dicSAIKZ, "select SASAI,SASAIKZ from SAISON2")
        fill_DIC(dicSAI, "select SASAI,SABEZ from SAISON2")
        fill_DIC(dicMAR, "select MAMAR,MABEZ from MARKE")
        fill_DIC(dicPBR, "select PBPBR,PBBEZ from PRODUKTBEREICH")
        fill_DIC(dicPBR2, "select PBPBR,PBBEZ from PRODUKTBEREICH")
        fill_DIC(dicPGR, "select PGPGR,PGBEZ from PRODUKTGRUPPE")
        fill_DIC(dicAEW, "select AWAEW,AWBEZ from AUFTRAGSEINGANGSWEG")
        fill_DIC(dicUSR, "select USUSR,USANREDE from [USER]")
        fill_DIC(dicSER, "select SESER,SEBEZ from SERIE")
        Try
            _FIRNAM = CStr(If(Abfrage("select FANAM from FIRMA where FAFIR=@FIR", Par("@FIR", SqlDbType.Int, _FIR)), "")).Trim
        Catch
        End Try
        Try
            _VTRNAM = CStr(If(Abfrage("select VTNAM from VERTRETER where VTVTR=@VTR", Par("@VTR", SqlDbType.Int, _VTR)), "")).Trim
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Safe lookup: the key is converted to the dictionary's key type. A missing key gives "",
    ''' or the key itself as text when KeyAlsText is True.
    ''' </summary>
    Public Function getDIC(ByVal dic As IDictionary, ByVal Key As Object, Optional ByVal KeyAlsText As Boolean = False) As Object
        Dim Leer As Object = If(KeyAlsText, CStr(If(Key, "")), "")
        If dic Is Nothing OrElse Key Is Nothing OrElse IsDBNull(Key) Then Return Leer
        Dim k As Object = Key
        Try
            Dim args() As Type = dic.GetType.GetGenericArguments
            If args.Length = 2 Then
                If TypeOf Key Is String AndAlso args(0) IsNot GetType(String) Then k = Val(Key)
                k = Convert.ChangeType(k, args(0))
            End If
        Catch
            Return Leer
        End Try
        If dic.Contains(k) Then Return dic(k)
        Return Leer
    End Function

    Public Function getSaiKZ(ByVal SAI As Integer) As String
        Return CStr(getDIC(dicSAIKZ, SAI, False))
    End Function

    ''' <summary>The newest season with the given code ("LJ" = current year).</summary>
    Public Function getSaison(ByVal KZ As String) As Integer
        Dim s As Integer = 0
        For Each e In dicSAIKZ
            If e.Value = KZ AndAlso e.Key > s Then s = e.Key
        Next
        Return s
    End Function

    Public Function getSAIBez(ByVal SAI As Integer) As String
        Return CStr(getDIC(dicSAI, SAI, False))
    End Function

    Public Function getAEWBez(ByVal AEW As Integer) As String
        Return CStr(getDIC(dicAEW, AEW, False))
    End Function

    Public Function getKGRBez(ByVal KGR As String) As String
        Try
            Return CStr(If(Abfrage("select KGBEZ from KUNDENGRUPPE where KGKDNGRP=@KGR", Par("@KGR", SqlDbType.VarChar, KGR)), "")).Trim
        Catch
            Return ""
        End Try
    End Function
#End Region

#Region "Preise und Rabatte"
    ''' <summary>The retail price of the article in the price list, e.g. "29,95 EUR"; "" when there is none.</summary>
    Public Function get_VKPreis(ByVal SAI As Integer, ByVal FIR As Integer, ByVal PBR As Integer, ByVal KOL As Integer, ByVal ART As Integer, ByVal VAR As Integer,
                                ByVal LND As String, ByVal PRL As Integer, ByVal WAE As String, ByVal con As SqlClient.SqlConnection) As String
        Try
            Using cmd As New SqlClient.SqlCommand("select PLVKP from PREISLISTE_AIS where PLSAI=@SAI and PLFIR=@FIR and PLPBR=@PBR and PLART=@ART and PLVAR=@VAR and PLPRL=@PRL and PLLND=@LND and PLWAE=@WAE", con)
                cmd.Parameters.Add(Par("@SAI", SqlDbType.Int, SAI))
                cmd.Parameters.Add(Par("@FIR", SqlDbType.Int, FIR))
                cmd.Parameters.Add(Par("@PBR", SqlDbType.Int, PBR))
                cmd.Parameters.Add(Par("@ART", SqlDbType.Int, ART))
                cmd.Parameters.Add(Par("@VAR", SqlDbType.Int, VAR))
                cmd.Parameters.Add(Par("@PRL", SqlDbType.Int, PRL))
                cmd.Parameters.Add(Par("@LND", SqlDbType.VarChar, If(LND, "").Trim))
                cmd.Parameters.Add(Par("@WAE", SqlDbType.VarChar, If(WAE, "").Trim))
                Dim v As Object = cmd.ExecuteScalar
                If v Is Nothing OrElse IsDBNull(v) OrElse CDec(v) = 0 Then Return ""
                Return Format(CDec(v), "#,##0.00") & " " & If(WAE, "").Trim
            End Using
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>True when there is no price list for season, company, area, country, currency and list.</summary>
    Public Function chk_Preisliste(ByVal SAI As Integer, ByVal FIR As Integer, ByVal PBR As Integer, ByVal LND As String, ByVal WAE As String,
                                   ByVal PRL As Integer, ByVal a As Integer, ByVal b As Integer) As Boolean
        Try
            Dim n As Object = Abfrage("select count(*) from PREISLISTE_AIS where PLSAI=@SAI and PLFIR=@FIR and PLPBR=@PBR and PLLND=@LND and PLWAE=@WAE and PLPRL=@PRL",
                                      Par("@SAI", SqlDbType.Int, SAI), Par("@FIR", SqlDbType.Int, FIR), Par("@PBR", SqlDbType.Int, PBR),
                                      Par("@LND", SqlDbType.VarChar, If(LND, "").Trim), Par("@WAE", SqlDbType.VarChar, If(WAE, "").Trim), Par("@PRL", SqlDbType.Int, PRL))
            If CInt(n) > 0 Then Return False
            ' A country may use the price list of another country.
            n = Abfrage("select count(*) from PREISLISTENREFERENZ join PREISLISTE_AIS on PLLND=PRREFLND and PLPRL=PRREFPRL and PLFIR=PRFIR and PLPBR=PRPBR " &
                        "where PLSAI=@SAI and PRFIR=@FIR and PRPBR=@PBR and PRLND=@LND and PRPRL=@PRL and PLWAE=@WAE",
                        Par("@SAI", SqlDbType.Int, SAI), Par("@FIR", SqlDbType.Int, FIR), Par("@PBR", SqlDbType.Int, PBR),
                        Par("@LND", SqlDbType.VarChar, If(LND, "").Trim), Par("@WAE", SqlDbType.VarChar, If(WAE, "").Trim), Par("@PRL", SqlDbType.Int, PRL))
            Return CInt(n) = 0
        Catch
            Return True
        End Try
    End Function

    ''' <summary>
    ''' True when no price list can be determined for the customer: neither the customer's product
    ''' area (KUNDEN_PBR) nor the price-list reference of the country names one.
    ''' </summary>
    Public Function get_Preisliste(ByVal FIR As Integer, ByVal KDN As Integer, ByVal PBR As Integer, ByVal LND As String) As Boolean
        Try
            Dim v As Object = Abfrage("select max(KPPRL) from KUNDEN_PBR where KPFIR=@FIR and KPKDN=@KDN and KPPBR=@PBR",
                                      Par("@FIR", SqlDbType.Int, FIR), Par("@KDN", SqlDbType.Int, KDN), Par("@PBR", SqlDbType.Int, PBR))
            If v IsNot Nothing AndAlso Not IsDBNull(v) Then Return False
            v = Abfrage("select count(*) from PREISLISTENREFERENZ where PRFIR=@FIR and PRPBR=@PBR and PRLND=@LND",
                        Par("@FIR", SqlDbType.Int, FIR), Par("@PBR", SqlDbType.Int, PBR), Par("@LND", SqlDbType.VarChar, If(LND, "").Trim))
            Return CInt(v) = 0
        Catch
            Return True
        End Try
    End Function

    ''' <summary>Price list and representative of the customer's other product area (template for a new one).</summary>
    Public Function get_PRL_VTR(ByVal KDN As Integer, ByVal PBR As Integer) As Tuple(Of Integer, Integer)
        Try
            Dim t As DataTable = Tabelle("select KPPRL,KPVTR1 from KUNDEN_PBR where KPKDN=@KDN and KPPBR<>@PBR order by KPPBR",
                                         Par("@KDN", SqlDbType.Int, KDN), Par("@PBR", SqlDbType.Int, PBR))
            If t.Rows.Count > 0 Then
                Return Tuple.Create(CInt(If(IsDBNull(t.Rows(0)(0)), 0, t.Rows(0)(0))), CInt(If(IsDBNull(t.Rows(0)(1)), 0, t.Rows(0)(1))))
            End If
        Catch
        End Try
        Return Tuple.Create(0, _VTR)
    End Function

    ''' <summary>Sale discount in percent of the season (0 = no sale).</summary>
    Public Function getSaleRabatt(ByVal SAI As Integer, ByVal AISGruppe As Integer) As Decimal
        Try
            Dim v As Object = Abfrage("select max(SAAKTRAB) from SAISON2 where SASAI=@SAI", Par("@SAI", SqlDbType.Int, SAI))
            If v Is Nothing OrElse IsDBNull(v) Then Return 0
            Return CDec(v)
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>The note of a customer/season/article (table AISINFO): caption, tooltip and image.</summary>
    Public Sub get_NoteInfo(ByVal FIR As Integer, ByVal KDN As Integer, ByVal SAI As Integer, ByVal ART As Integer,
                            ByRef Note_Text As String, ByRef Note_Tooltip As String, ByRef Note_Image As Image)
        Note_Tooltip = ""
        Try
            Dim v As Object = Abfrage("select AIINFO from AISINFO where AIFIR=@FIR and AIKDN=@KDN and AISAI=@SAI and AIART=@ART",
                                      Par("@FIR", SqlDbType.Int, FIR), Par("@KDN", SqlDbType.Int, KDN), Par("@SAI", SqlDbType.Int, SAI), Par("@ART", SqlDbType.Int, ART))
            If v IsNot Nothing AndAlso Not IsDBNull(v) Then Note_Tooltip = CStr(v).Replace(vbLf, "<br>")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If Note_Tooltip <> "" Then
            Note_Text = sprache("Info")
            Note_Image = My.Resources.note
        Else
            Note_Text = ""
            Note_Image = My.Resources.note_new
        End If
    End Sub

    ''' <summary>The newest value of a column as display text ("Aktueller Stand").</summary>
    Public Function get_aktDat(ByVal Tabelle As String, ByVal Spalte As String, ByVal Bedingung As String) As String
        Try
            Dim sql As String = "select max(" & Spalte & ") from " & Tabelle
            If Bedingung <> "" Then sql &= " where " & Bedingung
            Dim v As Object = Abfrage(sql)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If TypeOf v Is Date Then Return CDate(v).ToString("dd.MM.yyyy HH:mm")
            Return CStr(v).Trim
        Catch
            Return ""
        End Try
    End Function
#End Region

#Region "Bedienoberfläche"
    ''' <summary>Selects the season of the settings in a combo of "SAI - text" items, else the first (newest).</summary>
    Public Sub setLast_SAI(ByVal cbx As ComboBox)
        If cbx.Items.Count = 0 Then Exit Sub
        For i As Integer = 0 To cbx.Items.Count - 1
            If CInt(Val(cbx.Items(i).ToString)) = AnwendungsSettings.SAI Then
                cbx.SelectedIndex = i
                Exit Sub
            End If
        Next
        cbx.SelectedIndex = 0
    End Sub

    ''' <summary>Brands as "MAR - name"; with Alle a first item "* - alle".</summary>
    Public Sub cbxMAR_fill(ByVal cbx As ComboBox, ByVal Alle As Boolean)
        cbx.Items.Clear()
        If Alle Then cbx.Items.Add("* - " & sprache("alle"))
        For Each e In dicMAR
            cbx.Items.Add(e.Key.ToString & " - " & e.Value)
        Next
        If cbx.Items.Count > 0 Then cbx.SelectedIndex = 0
    End Sub

    ''' <summary>Seasons with articles of the company, newest first, as "SS - text".</summary>
    Public Sub cbxSAI_fill(ByVal FIR As Integer, ByVal cbx As ComboBox, ByVal Alle As Boolean)
        cbx.Items.Clear()
        If Alle Then cbx.Items.Add("* - " & sprache("alle"))
        Try
            For Each r As DataRow In Tabelle("select SASAI,SABEZ from SAISON2 where SASAI in (select ARSAI from ARTIKEL where ARFIR=@FIR) order by SASAI desc",
                                             Par("@FIR", SqlDbType.Int, FIR)).Rows
                cbx.Items.Add(r("SASAI").ToString & " - " & r("SABEZ").ToString.Trim)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If cbx.Items.Count > 0 Then cbx.SelectedIndex = 0
    End Sub

    ''' <summary>Product areas with articles in the season as "P - text".</summary>
    Public Sub cbxPBR_fill(ByVal SAI As Integer, ByVal cbx As ComboBox, ByVal Alle As Boolean)
        cbx.Items.Clear()
        If Alle Then cbx.Items.Add("* - " & sprache("alle"))
        Try
            For Each r As DataRow In Tabelle("select PBPBR,PBBEZ from PRODUKTBEREICH where PBPBR in (select ARPBR from ARTIKEL where ARSAI=@SAI) order by PBPBR",
                                             Par("@SAI", SqlDbType.Int, SAI)).Rows
                cbx.Items.Add(r("PBPBR").ToString & " - " & r("PBBEZ").ToString.Trim)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If cbx.Items.Count > 0 Then cbx.SelectedIndex = 0
    End Sub

    ''' <summary>Fills a combo by its name: customer groups ("K - text") or country codes.</summary>
    Public Sub cbx_fill(ByVal cbx As ComboBox, ByVal p1 As String, ByVal p2 As String)
        cbx.Items.Clear()
        Try
            Select Case cbx.Name
                Case "cbxKundengruppe"
                    For Each r As DataRow In Tabelle("select KGKDNGRP,KGBEZ from KUNDENGRUPPE order by KGKDNGRP").Rows
                        ' The entry must start with the group code (the form searches it with FindString).
                        Dim bez As String = r(1).ToString.Trim
                        cbx.Items.Add(If(bez.StartsWith(r(0).ToString.Trim & " "), bez, r(0).ToString.Trim & " - " & bez))
                    Next
                Case "cbxRCHLand", "cbxLIFLand"
                    For Each r As DataRow In Tabelle("select distinct KDLND from KUNDEN where KDLND is not null order by KDLND").Rows
                        cbx.Items.Add(r(0).ToString.Trim)
                    Next
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Stops or resumes the layout of a control while it is rebuilt.</summary>
    Public Sub SetRedraw(ByVal ctl As Control, ByVal Zeichnen As Boolean)
        If Zeichnen Then
            ctl.ResumeLayout()
            ctl.Refresh()
        Else
            ctl.SuspendLayout()
        End If
    End Sub

    ''' <summary>Tooltip HTML with a small picture of the article.</summary>
    Public Function getArtikelbildKlein(ByVal SAI As String, ByVal PBR As String, ByVal ART As String) As String
        Dim datei As String = _PfadBilder & Val(SAI).ToString & "\" & Val(PBR).ToString & "\" & Val(ART).ToString & _BildTyp
        If Not IO.File.Exists(nativ(datei)) Then Return ""
        Return "<img src='file://" & nativ(datei) & "' width='120'>"
    End Function

    ''' <summary>A thumbnail of the article picture in the folder, or the "no photo" picture.</summary>
    Public Function get_ImageThumb(ByVal ART As String, ByVal Pfad As String) As Image
        Dim datei As String = nativ(Pfad & ART.Trim & _BildTyp)
        Try
            If IO.File.Exists(datei) Then
                Using bmp As Image = Image.FromFile(datei)
                    Return New Bitmap(bmp, 100, CInt(100 * bmp.Height / bmp.Width))
                End Using
            End If
        Catch
        End Try
        Return My.Resources.NoFoto
    End Function

    ''' <summary>Loads each picture row's article picture into IMAGE; returns the height/width ratio of the first one.</summary>
    Public Function fill_BildPos_Image(ByVal tbl As dsKundenstamm.BildPosDataTable) As Decimal
        Dim Ratio As Decimal = 1.38364779874214D
        Dim erstes As Boolean = True
        For Each row As dsKundenstamm.BildPosRow In tbl.Rows
            Dim datei As String = nativ(_PfadBilder & row.SAI.ToString & "\" & row.PBR.ToString & "\" & Val(row.ART).ToString & _BildTyp)
            Try
                Dim bytes() As Byte
                If IO.File.Exists(datei) Then
                    bytes = IO.File.ReadAllBytes(datei)
                Else
                    Using ms As New IO.MemoryStream
                        My.Resources.NoFoto.Save(ms, Imaging.ImageFormat.Png)
                        bytes = ms.ToArray
                    End Using
                End If
                row.IMAGE = bytes
                If erstes Then
                    Using ms As New IO.MemoryStream(bytes), bmp As Image = Image.FromStream(ms)
                        Ratio = CDec(bmp.Height / bmp.Width)
                    End Using
                    erstes = False
                End If
            Catch
            End Try
        Next
        Return Ratio
    End Function

    ''' <summary>An icon made from a bitmap.</summary>
    Public Function cvtBMPtoICO(ByVal bmp As Bitmap) As Icon
        Return Icon.FromHandle(bmp.GetHicon)
    End Function

    ''' <summary>Size ("G") or cup ("C") of a size label like "75B".</summary>
    Public Function extract_GROCUP(ByVal Wert As String, ByVal Teil As String) As String
        Dim s As String = If(Wert, "").Trim
        Dim i As Integer = s.Length
        Do While i > 0 AndAlso Char.IsLetter(s(i - 1))
            i -= 1
        Loop
        ' A label without digits (S, M, XL) is a size without cup.
        If i = 0 Then i = s.Length
        If Teil = "C" Then Return s.Substring(i)
        Return s.Substring(0, i)
    End Function

    Private ReadOnly DOS As Text.Encoding = Text.Encoding.GetEncoding(850)

    ''' <summary>Text of the FoxPro tables (DOS code page 850) as a string.</summary>
    Public Function convertFromDOS(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return DOS.GetString(Text.Encoding.GetEncoding(1252).GetBytes(s))
    End Function

    Public Function convertToDOS(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return Text.Encoding.GetEncoding(1252).GetString(DOS.GetBytes(s))
    End Function

    ''' <summary>Opens a file, folder or address; errors are shown.</summary>
    Public Sub start_Process(ByVal Datei As String, ByVal Argumente As String)
        Try
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                If Datei.ToLower = "explorer.exe" Then
                    Process.Start("xdg-open", nativ(Argumente))
                ElseIf Datei.Contains("://") OrElse Datei.ToLower.StartsWith("mailto:") OrElse Datei.ToLower.StartsWith("www.") OrElse IO.File.Exists(nativ(Datei)) Then
                    Process.Start("xdg-open", """" & nativ(Datei).Replace("""", "\""") & """")
                Else
                    Process.Start(Datei, Argumente)
                End If
            ElseIf Argumente Is Nothing Then
                Process.Start(Datei)
            Else
                Process.Start(Datei, Argumente)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
    End Sub

    ''' <summary>The shown columns of a grid as tab-separated text in the clipboard: all rows or the focused one.</summary>
    Public Sub CopyDXGridToClipboard(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal AlleZeilen As Boolean)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = grid.MainView
        If view Is Nothing Then Exit Sub
        Dim spalten As New List(Of DevExpress.XtraGrid.Columns.GridColumn)
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
            If col.Visible Then spalten.Add(col)
        Next
        spalten = spalten.OrderBy(Function(c) c.VisibleIndex).ToList
        Dim sb As New Text.StringBuilder
        sb.AppendLine(String.Join(vbTab, spalten.Select(Function(c) If(c.Caption <> "", c.Caption, c.FieldName))))
        For i As Integer = 0 To view.RowCount - 1
            If Not AlleZeilen AndAlso i <> view.FocusedRowHandle Then Continue For
            sb.AppendLine(String.Join(vbTab, spalten.Select(Function(c) Convert.ToString(view.GetRowCellValue(i, c)))))
        Next
        Clipboard.SetText(sb.ToString)
    End Sub

    ''' <summary>Exports the grid to an Excel file in the transfer folder and opens it.</summary>
    Public Sub CopyDXGridToExcel(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal Titel As String)
        Try
            Dim datei As String = Excel_Datei(Titel)
            grid.ExportToXlsx(datei)
            start_Process(datei, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
    End Sub

    Private Function Excel_Datei(ByVal Titel As String) As String
        Dim name As String = If(Titel, "").Trim
        For Each c As Char In IO.Path.GetInvalidFileNameChars
            name = name.Replace(c, "_"c)
        Next
        If name = "" Then name = "Export"
        Dim ordner As String = nativ(_PfadTransfer)
        IO.Directory.CreateDirectory(ordner)
        Return IO.Path.Combine(ordner, name & ".xlsx")
    End Function

    ' The display columns of a TrueDBGrid (late bound: the grid is passed as Object).
    Private Function TGridSpalten(ByVal grid As Object) As List(Of Object)
        Dim l As New List(Of Object)
        For i As Integer = 0 To grid.Columns.Count - 1
            l.Add(grid.Splits(0).DisplayColumns(i))
        Next
        Return l
    End Function

    ' Captions and cell texts of the columns of a TrueDBGrid.
    Private Function TGridDaten(ByVal grid As Object) As List(Of String())
        Dim spalten = TGridSpalten(grid)
        Dim l As New List(Of String())
        l.Add(spalten.Select(Function(c) CStr(c.DataColumn.Caption)).ToArray)
        For r As Integer = 0 To grid.Splits(0).Rows.Count - 1
            Dim zeile As Integer = r
            l.Add(spalten.Select(Function(c) Convert.ToString(grid.Item(zeile, CStr(c.DataColumn.DataField)))).ToArray)
        Next
        Return l
    End Function

    ''' <summary>The columns of a TrueDBGrid as tab-separated text in the clipboard.</summary>
    Public Sub CopyTGridToClipboard(ByVal grid As Object)
        Clipboard.SetText(String.Join(vbCrLf, TGridDaten(grid).Select(Function(z) String.Join(vbTab, z))))
    End Sub

    ''' <summary>The columns of a TrueDBGrid as an Excel file in the transfer folder, then opened.</summary>
    Public Sub CopyTGridToExcel(ByVal grid As Object, ByVal Titel As String)
        Try
            Dim datei As String = Excel_Datei(Titel)
            Using wb As New ClosedXML.Excel.XLWorkbook
                Dim ws = wb.Worksheets.Add(If(Titel.Length > 31, Titel.Substring(0, 31), Titel))
                Dim daten = TGridDaten(grid)
                For r As Integer = 0 To daten.Count - 1
                    For c As Integer = 0 To daten(r).Length - 1
                        Dim z As Decimal
                        If r > 0 AndAlso Decimal.TryParse(daten(r)(c), z) Then ws.Cell(r + 1, c + 1).Value = z Else ws.Cell(r + 1, c + 1).Value = daten(r)(c)
                    Next
                Next
                ws.Row(1).Style.Font.Bold = True
                ws.Columns.AdjustToContents()
                wb.SaveAs(datei)
            End Using
            start_Process(datei, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
    End Sub

    ''' <summary>All cells of a FlexGrid as tab-separated text in the clipboard.</summary>
    Public Sub CopyFGridToClipboard(ByVal grid As Object)
        Dim sb As New Text.StringBuilder
        For r As Integer = 0 To grid.Rows.Count - 1
            Dim zellen As New List(Of String)
            For c As Integer = 0 To grid.Cols.Count - 1
                zellen.Add(Convert.ToString(grid.Item(r, c)))
            Next
            sb.AppendLine(String.Join(vbTab, zellen))
        Next
        Clipboard.SetText(sb.ToString)
    End Sub

    ' Column widths of each TrueDBGrid as the designer made them (for setOrigLayoutToGrid).
    Private TGridOriginal As New Dictionary(Of String, Dictionary(Of String, Integer))

    ''' <summary>Applies the widths stored in the layout file (GridColumns) to a TrueDBGrid.</summary>
    Public Sub setLayoutToGrid(ByVal grid As Object)
        Dim name As String = CStr(grid.Name)
        Dim orig As New Dictionary(Of String, Integer)
        For Each c In TGridSpalten(grid)
            orig(CStr(c.DataColumn.DataField)) = CInt(c.Width)
        Next
        TGridOriginal(name) = orig
        For Each row As dsLayout.GridColumnsRow In dsLayoutDaten.GridColumns.Select("Gridname = '" & name.Replace("'", "''") & "'")
            For Each c In TGridSpalten(grid)
                If CStr(c.DataColumn.DataField) = row.ColumnName AndAlso row.Width > 0 Then c.Width = row.Width
            Next
        Next
    End Sub

    ''' <summary>Stores the column widths of a TrueDBGrid in the layout file (GridColumns).</summary>
    Public Sub getLayoutFromGrid(ByVal grid As Object)
        Dim name As String = CStr(grid.Name)
        For Each row As dsLayout.GridColumnsRow In dsLayoutDaten.GridColumns.Select("Gridname = '" & name.Replace("'", "''") & "'")
            row.Delete()
        Next
        Dim i As Integer = 0
        For Each c In TGridSpalten(grid)
            dsLayoutDaten.GridColumns.AddGridColumnsRow(name, i, CStr(c.DataColumn.DataField), 0, CInt(c.Width))
            i += 1
        Next
        dsLayoutDaten.GridColumns.AcceptChanges()
    End Sub

    ''' <summary>Gives a TrueDBGrid back its designer widths and forgets the stored ones.</summary>
    Public Sub setOrigLayoutToGrid(ByVal grid As Object)
        Dim name As String = CStr(grid.Name)
        If TGridOriginal.ContainsKey(name) Then
            For Each c In TGridSpalten(grid)
                If TGridOriginal(name).ContainsKey(CStr(c.DataColumn.DataField)) Then c.Width = TGridOriginal(name)(CStr(c.DataColumn.DataField))
            Next
        End If
        For Each row As dsLayout.GridColumnsRow In dsLayoutDaten.GridColumns.Select("Gridname = '" & name.Replace("'", "''") & "'")
            row.Delete()
        Next
        dsLayoutDaten.GridColumns.AcceptChanges()
    End Sub

    ''' <summary>Empties the filter bar of a TrueDBGrid (every column's filter text).</summary>
    Public Sub setGridFilterText(ByVal grid As Object)
        For i As Integer = 0 To grid.Columns.Count - 1
            grid.Columns.Item(i).FilterText = ""
        Next
    End Sub

    ''' <summary>
    ''' Runs the query and writes its rows to an Excel file in the transfer folder, then opens it.
    ''' Formats look like "COLUMN={0:n0} €" (a number with n0/n2 and a unit).
    ''' </summary>
    Public Sub ExcelAusgabe(ByVal sql As String, ByVal Formate() As String, ByVal Titel As String)
        Try
            Dim t As New DataTable
            Using da As New SqlClient.SqlDataAdapter(sql, _connect)
                da.SelectCommand.CommandTimeout = 300
                da.Fill(t)
            End Using
            Dim datei As String = Excel_Datei(Titel)
            Using wb As New ClosedXML.Excel.XLWorkbook
                Dim ws = wb.Worksheets.Add(If(Titel.Length > 31, Titel.Substring(0, 31), Titel))
                ws.Cell(1, 1).InsertTable(t)
                For Each f As String In Formate
                    Dim m = Text.RegularExpressions.Regex.Match(f, "^(\w+)=\{0:n(\d)\}\s*(.*)$")
                    If Not m.Success OrElse Not t.Columns.Contains(m.Groups(1).Value) Then Continue For
                    Dim nf As String = "#,##0" & If(m.Groups(2).Value = "0", "", "." & New String("0"c, CInt(m.Groups(2).Value)))
                    If m.Groups(3).Value <> "" Then nf &= " """ & m.Groups(3).Value & """"
                    ws.Column(t.Columns(m.Groups(1).Value).Ordinal + 1).Style.NumberFormat.Format = nf
                Next
                ws.Columns.AdjustToContents()
                wb.SaveAs(datei)
            End Using
            start_Process(datei, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
    End Sub

    ''' <summary>
    ''' Tracking address of a parcel; "" when the carrier has none. The addresses come from
    ''' Tracking.txt in the resource folder, one "carrier=address" a line with {0} parcel number,
    ''' {1} country and {2} post code.
    ''' </summary>
    Public Function get_Trackinglink(ByVal Versandart As Integer, ByVal PaketNr As String, ByVal Land As String, ByVal Plz As String) As String
        Dim datei As String = nativ(_PfadResourcen & "Tracking.txt")
        If Not IO.File.Exists(datei) Then Return ""
        For Each zeile As String In IO.File.ReadAllLines(datei)
            Dim i As Integer = zeile.IndexOf("="c)
            If i > 0 AndAlso Val(zeile.Substring(0, i)) = Versandart Then
                Return String.Format(zeile.Substring(i + 1).Trim, Uri.EscapeDataString(PaketNr), Uri.EscapeDataString(Land), Uri.EscapeDataString(Plz))
            End If
        Next
        Return ""
    End Function

    ''' <summary>True when the program runs under a debugger.</summary>
    Public Function Check_Development() As Boolean
        Return Debugger.IsAttached
    End Function

    ''' <summary>True on a central server installation (not the agent's local SQL Server).</summary>
    Public Function checkServer() As Boolean
        Dim s As String = AnwendungsSettings.SQLServer.Trim.ToLower
        Return Not (s = "" OrElse s.StartsWith(".") OrElse s.StartsWith("127.0.0.1") OrElse s.StartsWith("localhost") OrElse s.StartsWith("(local)"))
    End Function

    ''' <summary>Whether the customer's state column is shown (ini setting showStaat).</summary>
    Public Function showStaat() As Boolean
        Return CBool(ini_Wert("showStaat"))
    End Function
#End Region

#Region "Wartung und Transfer"
    ''' <summary>Backs the database up to a .bak in the backup folder and packs it into a .zip.</summary>
    Public Function DB_Backup(ByVal Datenbank As String) As Boolean
        Try
            Dim ordner As String = nativ(_PfadBackup)
            IO.Directory.CreateDirectory(ordner)
            Dim bak As String = IO.Path.Combine(ordner, Datenbank & ".bak")
            Dim zip As String = IO.Path.Combine(ordner, Datenbank & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".zip")
            If IO.File.Exists(bak) Then IO.File.Delete(bak)
            Using con As New SqlClient.SqlConnection(Verbindung("master"))
                con.Open()
                Using cmd As New SqlClient.SqlCommand("BACKUP DATABASE @DB TO DISK = @DISK WITH INIT", con)
                    cmd.CommandTimeout = 600
                    cmd.Parameters.Add(Par("@DB", SqlDbType.NVarChar, Datenbank))
                    cmd.Parameters.Add(Par("@DISK", SqlDbType.NVarChar, bak))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            If Not IO.File.Exists(bak) Then Return False
            Using z As IO.Compression.ZipArchive = IO.Compression.ZipFile.Open(zip, IO.Compression.ZipArchiveMode.Create)
                IO.Compression.ZipFileExtensions.CreateEntryFromFile(z, bak, IO.Path.GetFileName(bak))
            End Using
            IO.File.Delete(bak)
            _LastBackup = Now
            AnwendungsSettings.LastBackup = Now
            saveIni()
            Return True
        Catch ex As Exception
            ' The callers report the failure.
            Debug.WriteLine(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Extracts the (single) entry of a zip file to the target file.</summary>
    Public Sub ExpandFile(ByVal ZipDatei As String, ByVal Zieldatei As String)
        Using z As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(nativ(ZipDatei))
            For Each eintrag As IO.Compression.ZipArchiveEntry In z.Entries
                If eintrag.Name = "" Then Continue For
                IO.Compression.ZipFileExtensions.ExtractToFile(eintrag, nativ(Zieldatei), True)
                Exit For
            Next
        End Using
    End Sub

    ' The FTP server of the ini setting FTPServer; the host named by the caller when it is empty.
    Private Function FTPHost(ByVal Host As String) As String
        Dim s As String = CStr(ini_Wert("FTPServer"))
        If s <> "" Then Return s
        Return Host
    End Function

    ''' <summary>Uploads a file by FTP. "" on success, else the error text.</summary>
    Public Function aisftp_put(ByVal Zielpfad As String, ByVal Datei As String, ByVal Host As String, ByVal User As String, ByVal Passwort As String) As String
        Try
            Dim req As Net.FtpWebRequest = CType(Net.WebRequest.Create("ftp://" & FTPHost(Host) & "/" & Zielpfad), Net.FtpWebRequest)
            req.Method = Net.WebRequestMethods.Ftp.UploadFile
            req.Credentials = New Net.NetworkCredential(User, Passwort)
            req.UseBinary = True
            Dim daten() As Byte = IO.File.ReadAllBytes(nativ(Datei))
            req.ContentLength = daten.Length
            Using s As IO.Stream = req.GetRequestStream
                s.Write(daten, 0, daten.Length)
            End Using
            Using resp As Net.FtpWebResponse = CType(req.GetResponse, Net.FtpWebResponse)
            End Using
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ' Downloads Serverordner/Datei from the FTP server into Zielordner with the user's login.
    Private Function ftp_get(ByVal Datei As String, ByVal Zielordner As String, ByVal Serverordner As String) As Boolean
        Try
            IO.Directory.CreateDirectory(nativ(Zielordner))
            Dim req As Net.FtpWebRequest = CType(Net.WebRequest.Create("ftp://" & FTPHost("") & "/" & Serverordner.Replace("\", "/") & Datei), Net.FtpWebRequest)
            req.Method = Net.WebRequestMethods.Ftp.DownloadFile
            req.Credentials = New Net.NetworkCredential(_Benutzer, _Kennwort)
            req.UseBinary = True
            Using resp As Net.FtpWebResponse = CType(req.GetResponse, Net.FtpWebResponse),
                  s As IO.Stream = resp.GetResponseStream,
                  f As IO.FileStream = IO.File.Create(IO.Path.Combine(nativ(Zielordner), Datei))
                s.CopyTo(f)
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>Downloads a data file of the environment from the update server (FTP, user's login).</summary>
    Public Function get_aisdata(ByVal Datei As String, ByVal Zielordner As String, ByVal Serverordner As String) As Boolean
        Return ftp_get(Datei, Zielordner, Serverordner)
    End Function

    ''' <summary>Downloads a price-list PDF (season folder on the server) into the local folder.</summary>
    Public Sub get_Preisliste(ByVal Datei As String, ByVal Zielordner As String, ByVal Saisonordner As String)
        ftp_get(Datei, Zielordner, "Pricelist/" & Saisonordner)
    End Sub

    ''' <summary>Fetches the invoice PDF from the archive (a folder per year) into the local folder and opens it.</summary>
    Public Sub get_aisInvoice(ByVal KDN As Integer, ByVal RCHART As Integer, ByVal RCH As Integer, ByVal RCHDAT As Date, ByVal Zielordner As String, ByVal p As String)
        Dim datei As String = RCHART.ToString & "_" & RCH.ToString & ".pdf"
        If ftp_get(datei, Zielordner, "Invoice/" & RCHDAT.Year.ToString & "/") Then
            start_Process(IO.Path.Combine(nativ(Zielordner), datei), Nothing)
        Else
            MsgBox(String.Format(sprache("Rechnung {0} nicht gefunden"), RCH), MsgBoxStyle.Information, sprache("Hinweis"))
        End If
    End Sub

    ''' <summary>Creates the tables the program itself writes when the new database lacks them.</summary>
    Public Sub init_AISzusatz()
        Try
            Abfrage("select count(*) from AISINFO")
        Catch
            Try
                Abfrage("create table AISINFO (AIFIR int not null, AIKDN int not null, AISAI int not null, AIART int not null, AIINFO varchar(4000))")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "init_AISzusatz")
            End Try
        End Try
    End Sub

    ''' <summary>Runs the update scripts (*.sql in the resource folder "Update") on the database.</summary>
    Public Sub update_AISDatabase(ByVal Datenbank As String)
        Dim ordner As String = nativ(_PfadResourcen & "Update")
        If Not IO.Directory.Exists(ordner) Then Exit Sub
        Dim dateien() As String = IO.Directory.GetFiles(ordner, "*.sql")
        Array.Sort(dateien)
        Using con As New SqlClient.SqlConnection(Verbindung(Datenbank))
            con.Open()
            For Each d As String In dateien
                Try
                    Using cmd As New SqlClient.SqlCommand(IO.File.ReadAllText(d), con)
                        cmd.ExecuteNonQuery()
                    End Using
                Catch ex As Exception
                    MsgBox(IO.Path.GetFileName(d) & ": " & ex.Message, MsgBoxStyle.Critical, "update_AISDatabase")
                End Try
            Next
        End Using
    End Sub
#End Region

End Module
End Namespace
