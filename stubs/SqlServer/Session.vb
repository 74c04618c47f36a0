' Stand-in for SQL Server: one client session. Runs batches, RPC calls and stored procedures on the SQLite file
' of the current database and writes the answers as TDS tokens.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class Session
    Implements ISchema

    Public Class Var
        Public Value As Object
        Public Type As String
        Public Sub New(value As Object, type As String)
            Me.Value = value : Me.Type = type
        End Sub
    End Class

    Public Class Arg
        Public Name As String
        Public Value As Object
        Public Type As String
        Public Output As Boolean
    End Class

    Public ReadOnly DataDir As String
    Public Database As String = "master"
    Public LoginDatabase As String = "master"
    Public LastRowCount As Long
    Public Descriptor As Long           ' transaction descriptor of the connection (ENVCHANGE begin/commit/rollback)
    Public ReadOnly Errors As New List(Of String)
    Private conn As SqliteConnection
    Private vars As New Dictionary(Of String, Var)(StringComparer.OrdinalIgnoreCase)
    Private schema As Dictionary(Of String, ColType)
    Private schemaVersion As Long = -1
    Private inTransaction As Boolean

    Public Sub New(dataDir As String)
        Me.DataDir = dataDir
    End Sub

    ' ---------------------------------------------------------------- databases (one SQLite file each)
    Public Shared Function DatabaseFiles(dataDir As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each f In Directory.GetFiles(dataDir, "*.sqlite").OrderBy(Function(x) x)
            d(Path.GetFileNameWithoutExtension(f)) = f
        Next
        Return d
    End Function

    Public Function DbPath(name As String) As String
        Dim files = DatabaseFiles(DataDir)
        If files.ContainsKey(name) Then Return files(name)
        Return Path.Combine(DataDir, name & ".sqlite")
    End Function

    Public Function Exists(name As String) As Boolean
        Return name.Equals("master", StringComparison.OrdinalIgnoreCase) OrElse DatabaseFiles(DataDir).ContainsKey(name)
    End Function

    ''' <summary>Opens a database (creating it when create is set); False when it does not exist.</summary>
    Public Function Open(name As String, Optional create As Boolean = False) As Boolean
        If String.IsNullOrEmpty(name) Then name = "master"
        If Not create AndAlso Not Exists(name) Then Return False
        Dim p = DbPath(name)
        conn?.Dispose()
        conn = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = p, .DefaultTimeout = 30, .Pooling = False}.ToString())
        conn.Open()
        SqlFunctions.Register(conn, Me)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA journal_mode=WAL; CREATE TABLE IF NOT EXISTS __procs(name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT)"
            cmd.ExecuteNonQuery()
        End Using
        Database = If(DatabaseFiles(DataDir).Keys.FirstOrDefault(Function(k) k.Equals(name, StringComparison.OrdinalIgnoreCase)), name)
        schemaVersion = -1
        inTransaction = False
        Return True
    End Function

    Public Sub Close()
        conn?.Dispose()
        conn = Nothing
    End Sub

    ''' <summary>sp_reset_connection: pooled connection handed out again.</summary>
    Public Sub Reset()
        If inTransaction Then Sql("ROLLBACK") : inTransaction = False
        vars.Clear()
        If Not Database.Equals(LoginDatabase, StringComparison.OrdinalIgnoreCase) Then Open(LoginDatabase)
    End Sub

    Private Sub Sql(text As String, Optional value As Object = Nothing)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = text
            If value IsNot Nothing Then cmd.Parameters.AddWithValue("$v", value)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Transaction(kind As String)
        Select Case kind
            ' Here a nested BEGIN TRAN is ignored and the first COMMIT commits everything. In SQL
            ' Server, each BEGIN TRAN raises @@TRANCOUNT and only the outermost COMMIT commits.
            Case "begin" : If Not inTransaction Then Sql("BEGIN") : inTransaction = True
            Case "commit" : If inTransaction Then Sql("COMMIT") : inTransaction = False
            Case Else : If inTransaction Then Sql("ROLLBACK") : inTransaction = False
        End Select
    End Sub

    ' ---------------------------------------------------------------- ISchema
    Public Function ColumnType(name As String) As ColType Implements ISchema.ColumnType
        Dim v As Long
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA schema_version"
            v = CLng(cmd.ExecuteScalar())
        End Using
        If v <> schemaVersion Then
            schema = New Dictionary(Of String, ColType)(StringComparer.OrdinalIgnoreCase)
            Dim tables As New List(Of String)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' ORDER BY type, name"
                Using r = cmd.ExecuteReader()
                    While r.Read() : tables.Add(r.GetString(0)) : End While
                End Using
            End Using
            For Each tb In tables
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "PRAGMA table_info(""" & tb.Replace("""", """""") & """)"
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            Dim ct = ColType.FromName(r.GetString(2))
                            If ct IsNot Nothing AndAlso Not schema.ContainsKey(r.GetString(1)) Then schema(r.GetString(1)) = ct
                        End While
                    End Using
                End Using
            Next
            schemaVersion = v
        End If
        Dim t As ColType = Nothing
        Return If(schema.TryGetValue(name, t), t, Nothing)
    End Function

    Public Function VarType(name As String) As ColType Implements ISchema.VarType
        Dim v As Var = Nothing
        Return If(vars.TryGetValue(name, v), ColType.FromName(v.Type), Nothing)
    End Function

    Public Function ColumnsOf(sqliteQuery As String) As List(Of String) Implements ISchema.ColumnsOf
        Using cmd = Command(sqliteQuery)
            Using r = cmd.ExecuteReader()
                Return Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetName(i)).ToList()
            End Using
        End Using
    End Function

    ''' <summary>A SQLite command with the session's variables bound that the text uses.</summary>
    Private Function Command(text As String) As SqliteCommand
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = text
        For Each m As Match In Regex.Matches(text, "@[\w@#$]+")
            Dim v As Var = Nothing
            If vars.TryGetValue(m.Value, v) AndAlso Not cmd.Parameters.Contains(m.Value.ToLowerInvariant()) Then
                cmd.Parameters.AddWithValue(m.Value.ToLowerInvariant(), Values.ToSqlite(v.Value))
            End If
        Next
        Return cmd
    End Function

    Public Function ProcedureExists(name As String) As Boolean
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT count(*) FROM __procs WHERE name = $n"
            cmd.Parameters.AddWithValue("$n", name)
            Return CLng(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    ' ---------------------------------------------------------------- batches
    ''' <summary>Runs a T-SQL batch; on the first error writes it and stops. Returns False after an error.</summary>
    Public Function RunBatch(sqlText As String, w As TdsWriter, inProc As Boolean) As Boolean
        ' Here any error ends the batch. In SQL Server, many statement-level errors, such as a key
        ' violation, end only that statement and the batch goes on.
        Try
            ExecList(Rewriter.SplitStatements(Rewriter.Tokenize(sqlText)), w, inProc)
            Return True
        Catch ex As ReturnSignal
            Return True
        Catch ex As Exception
            WriteError(ex, w, inProc)
            Return False
        End Try
    End Function

    Public Sub WriteError(ex As Exception, w As TdsWriter, inProc As Boolean)
        Dim num = 50000, msg = ex.Message
        If TypeOf ex Is TSqlException Then
            num = DirectCast(ex, TSqlException).Number
        Else
            Dim m As Match
            m = Regex.Match(msg, "no such table: (?:\w+\.)?([\w$#]+)")
            If m.Success Then num = 208 : msg = "Invalid object name '" & m.Groups(1).Value & "'."
            m = Regex.Match(msg, "no such column: ([\w$#.]+)")
            If m.Success Then num = 207 : msg = "Invalid column name '" & m.Groups(1).Value.Split("."c).Last() & "'."
            m = Regex.Match(msg, "near ""([^""]*)"": syntax error")
            If m.Success Then num = 102 : msg = "Incorrect syntax near '" & m.Groups(1).Value & "'."
            If msg.Contains("incomplete input") Then num = 102 : msg = "Incorrect syntax near the end of the batch."
            m = Regex.Match(msg, "UNIQUE constraint failed: (\w+)\.")
            ' Here every UNIQUE failure becomes error 2627, with a constraint name made from PK_
            ' and the table name. SQL Server names the real constraint, says UNIQUE KEY for a
            ' unique constraint and raises 2601 for a unique index.
            If m.Success Then num = 2627 : msg = "Violation of PRIMARY KEY constraint 'PK_" & m.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'."
            m = Regex.Match(msg, "NOT NULL constraint failed: (\w+)\.(\w+)")
            If m.Success Then num = 515 : msg = "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & Database & ".dbo." & m.Groups(1).Value & "'; column does not allow nulls. INSERT fails."
            m = Regex.Match(msg, "(?:table|view|index) ""?(\w+)""? already exists")
            If m.Success Then num = 2714 : msg = "There is already an object named '" & m.Groups(1).Value & "' in the database."
            m = Regex.Match(msg, "no such (view|index): ([\w$#]+)")
            If m.Success Then num = 3701 : msg = "Cannot drop the " & m.Groups(1).Value & " '" & m.Groups(2).Value & "', because it does not exist or you do not have permission."
            m = Regex.Match(msg, "ambiguous column name: ([\w$#.]+)")
            If m.Success Then num = 209 : msg = "Ambiguous column name '" & m.Groups(1).Value.Split("."c).Last() & "'."
            m = Regex.Match(msg, "no such function: (\w+)")
            If m.Success Then num = 195 : msg = "'" & m.Groups(1).Value & "' is not a recognized built-in function name."
            m = Regex.Match(msg, "Must add values for the following parameters: (@\w+)")
            If m.Success Then num = 137 : msg = "Must declare the scalar variable """ & m.Groups(1).Value & """."
            If Regex.IsMatch(msg, "values for \d+ columns|has \d+ columns but \d+ values") Then num = 213 : msg = "Column name or number of supplied values does not match table definition."
            msg = msg.Replace("SQLite Error 1: ", "")
        End If
        Errors.Add(num & ": " & msg)
        w.Error(num, 16, msg)
        w.Done(If(inProc, &HFFUS, &HFDUS), 2, 0, 0)
    End Sub

    Private Function DoneToken(inProc As Boolean) As Byte
        Return CByte(If(inProc, &HFF, &HFD))
    End Function

    ''' <summary>Evaluates a T-SQL expression with the session's variables.</summary>
    Private Function Eval(expr As List(Of Token)) As Object
        If expr.Count = 0 Then Return DBNull.Value
        Dim t As New List(Of Token) From {New Token("w"c, "SELECT")}
        t.AddRange(expr)
        Dim types As List(Of ColType) = Nothing
        Using cmd = Command(Rewriter.ToSqlite(t, Me, types))
            Dim r = cmd.ExecuteScalar()
            Return If(r, DBNull.Value)
        End Using
    End Function

    ''' <summary>Splits tokens at commas on the top level.</summary>
    Private Shared Function SplitComma(t As List(Of Token), from As Integer, until As Integer) As List(Of List(Of Token))
        Dim res As New List(Of List(Of Token))
        Dim cur As New List(Of Token)
        Dim d = 0
        For i = from To until - 1
            If t(i).Is("(") Then d += 1
            If t(i).Is(")") Then d -= 1
            If d = 0 AndAlso t(i).Is(",") Then res.Add(cur) : cur = New List(Of Token) Else cur.Add(t(i))
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Private Sub Execute(t As List(Of Token), w As TdsWriter, inProc As Boolean)
        ' CREATE OR ALTER x is ALTER x (which creates when missing)
        If t.Count > 3 AndAlso t(0).Is("create") AndAlso t(1).Is("or") AndAlso t(2).Is("alter") Then t = t.Skip(2).ToList()
        Dim first = t(0).Text.ToLowerInvariant()
        Dim second = If(t.Count > 1, t(1).Text.ToLowerInvariant(), "")
        Select Case first
            Case "declare"
                For Each part In SplitComma(t, 1, t.Count)
                    If part.Count < 2 OrElse part(0).Kind <> "v"c Then Throw New TSqlException(102, "Incorrect syntax near 'DECLARE'.")
                    Dim i = If(part(1).Is("as"), 2, 1)
                    Dim eq = part.FindIndex(Function(x) x.Is("="))
                    Dim typeName = String.Concat(part.GetRange(i, If(eq < 0, part.Count, eq) - i).Select(Function(x) x.Text))
                    ' Here table variables are refused. SQL Server accepts DECLARE @t TABLE (...).
                    If typeName.ToLowerInvariant().StartsWith("table") Then Throw New TSqlException(50000, "Table variables are not supported by the stand-in.")
                    Dim v = If(eq < 0, DBNull.Value, Values.Coerce(Eval(part.GetRange(eq + 1, part.Count - eq - 1)), typeName))
                    vars(part(0).Text) = New Var(v, typeName)
                Next
            Case "set"
                If t.Count > 2 AndAlso t(1).Kind = "v"c AndAlso t(2).Is("=") Then
                    Dim v As Var = Nothing
                    If Not vars.TryGetValue(t(1).Text, v) Then Throw New TSqlException(137, "Must declare the scalar variable """ & t(1).Text & """.")
                    v.Value = Values.Coerce(Eval(t.GetRange(3, t.Count - 3)), v.Type)
                End If
            Case "use"
                If Not Exists(t(1).Text) Then Throw New TSqlException(911, "Database '" & t(1).Text & "' does not exist. Make sure that the name is entered correctly.")
                Dim old = Database
                Open(t(1).Text)
                w.EnvChange(1, Database, old)
                w.Done(DoneToken(inProc), 0, 0, 0)
            Case "exec", "execute"
                ExecStatement(t, w, inProc)
            Case "create", "alter"
                If second = "procedure" OrElse second = "proc" Then
                    CreateProcedure(t)
                ElseIf second = "database" Then
                    ' Here ALTER DATABASE is accepted and changes nothing. SQL Server applies the
                    ' new options.
                    If first = "create" Then
                        If Exists(t(2).Text) Then Throw New TSqlException(1801, "Database '" & t(2).Text & "' already exists. Choose a different database name.")
                        CreateDatabase(t(2).Text)
                    End If
                ElseIf second = "table" Then
                    ' Here ALTER TABLE does nothing when it adds a constraint, check, default or
                    ' key, or when it has no ADD. SQL Server applies or rejects such a statement.
                    If first = "alter" AndAlso (t.Any(Function(x) x.Is("constraint", "check", "nocheck", "default", "foreign", "primary")) OrElse Not t.Any(Function(x) x.Is("add"))) Then Return
                    Query(Rewriter.TableDdl(t), w, inProc, True)
                ElseIf first = "alter" Then
                    ' Here ALTER VIEW, ALTER FUNCTION and similar statements return without
                    ' effect. This includes CREATE OR ALTER VIEW after the rewrite above, so a
                    ' missing view is not created. SQL Server redefines or creates the object.
                    Return
                Else
                    Query(t, w, inProc, Not second.Equals("view"))
                End If
            Case "drop"
                If second = "database" Then
                    For Each part In SplitComma(t, 2, t.Count)
                        If Not Exists(part(0).Text) Then Throw New TSqlException(3701, "Cannot drop the database '" & part(0).Text & "', because it does not exist or you do not have permission.")
                        If part(0).Text.Equals(Database, StringComparison.OrdinalIgnoreCase) Then Throw New TSqlException(3702, "Cannot drop database """ & Database & """ because it is currently in use.")
                        Dim p = DbPath(part(0).Text)
                        SqliteConnection.ClearAllPools()
                        For Each f In {p, p & "-wal", p & "-shm"}
                            If File.Exists(f) Then File.Delete(f)
                        Next
                    Next
                ElseIf second = "procedure" OrElse second = "proc" Then
                    Dim name = t(t.Count - 1).Text
                    If Not ProcedureExists(name) Then Throw New TSqlException(3701, "Cannot drop the procedure '" & name & "', because it does not exist or you do not have permission.")
                    Using cmd = conn.CreateCommand()
                        cmd.CommandText = "DELETE FROM __procs WHERE name = $n"
                        cmd.Parameters.AddWithValue("$n", name)
                        cmd.ExecuteNonQuery()
                    End Using
                Else
                    Query(t, w, inProc, True)
                End If
            Case "backup", "restore"
                ' BACKUP DATABASE x TO DISK = 'file' [WITH INIT, FORMAT, NAME = ..., ...] / RESTORE DATABASE x FROM DISK = 'file' [WITH ...];
                ' name and file may be variables or parameters; the options are accepted (each backup replaces the file)
                If t.Count < 7 OrElse Not t(1).Is("database") OrElse Not t(3).Is(If(first = "backup", "to", "from")) OrElse Not t(4).Is("disk") OrElse Not t(5).Is("=") Then
                    Throw New TSqlException(102, "Incorrect syntax near '" & If(t.Count > 1, t(Math.Min(t.Count - 1, 3)).Text, first) & "'.")
                End If
                If t.Count > 7 AndAlso Not t(7).Is("with", ",") Then Throw New TSqlException(102, "Incorrect syntax near '" & t(7).Text & "'.")
                Dim name = ValueOfToken(t(2)), file = ValueOfToken(t(6))
                If first = "backup" Then
                    If Not Exists(name) Then Throw New TSqlException(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
                    ' Here the file is always deleted first. SQL Server appends a new backup set
                    ' to an existing file unless WITH INIT or FORMAT is given.
                    If IO.File.Exists(file) Then IO.File.Delete(file)
                    Dim other As New Session(DataDir)
                    other.Open(name)
                    Try
                        other.Sql("VACUUM INTO $v", Path.GetFullPath(file))
                    Catch ex As SqliteException
                        Throw New TSqlException(3201, "Cannot open backup device '" & file & "'. Operating system error 3(The system cannot find the path specified.).")
                    Finally
                        other.Close()
                    End Try
                    w.Error(3014, 0, "BACKUP DATABASE successfully processed.", info:=True)
                Else
                    Attach(name, file, True)
                End If
                w.Done(DoneToken(inProc), 0, 0, 0)
            Case "begin"
                If second = "tran" OrElse second = "transaction" Then Transaction("begin")
            Case "commit", "rollback"
                Transaction(first)
            ' Here PRINT sends nothing to the client. SQL Server returns the printed text as an
            ' informational message.
            Case "print", "end", "else"
            Case "return"
                Throw New ReturnSignal()
            Case "raiserror", "throw"
                Dim msg = t.FirstOrDefault(Function(x) x.Kind = "s"c)
                ' Here RAISERROR always becomes a severity-16 error, numbered 50000, with the
                ' first string taken literally. SQL Server honours the given severity, where 10 or
                ' less is only a message and the batch continues, and fills in the format
                ' arguments.
                Throw New TSqlException(If(first = "throw" AndAlso t.Count > 1 AndAlso t(1).Kind = "n"c, CInt(t(1).Text), 50000), If(msg?.Text, "Error raised."))
            Case "truncate"
                ' Here TRUNCATE runs as DELETE, so it reports a row count. SQL Server's TRUNCATE
                ' TABLE reports none.
                Query(New List(Of Token) From {New Token("w"c, "DELETE"), New Token("w"c, "FROM"), t(2)}, w, inProc, False)
            Case "select"
                If t.Count > 2 AndAlso t(1).Kind = "v"c AndAlso t(2).Is("=") Then
                    SelectAssign(t)
                Else
                    Query(t, w, inProc, False)
                End If
            Case "goto", "waitfor", "merge"
                ' Here GOTO, WAITFOR and MERGE are rejected with error 50000. All three are valid
                ' in SQL Server.
                Throw New TSqlException(50000, first.ToUpperInvariant() & " is not supported by the SQL Server stand-in.")
            Case Else
                Query(t, w, inProc, False)
        End Select
    End Sub

    ''' <summary>A name, a text or a variable's value (BACKUP/RESTORE operands).</summary>
    Private Function ValueOfToken(k As Token) As String
        If k.Kind <> "v"c Then Return k.Text
        Dim v As Var = Nothing
        If Not vars.TryGetValue(k.Text, v) Then Throw New TSqlException(137, "Must declare the scalar variable """ & k.Text & """.")
        Return Values.ToText(v.Value)
    End Function

    ''' <summary>SELECT @a = expr, @b = expr [FROM ...]: the last row sets the variables.</summary>
    Private Sub SelectAssign(t As List(Of Token))
        Dim fromIdx = t.Count, d = 0
        For i = 1 To t.Count - 1
            If t(i).Is("(") Then d += 1
            If t(i).Is(")") Then d -= 1
            If d = 0 AndAlso t(i).Is("from") Then fromIdx = i : Exit For
        Next
        Dim targets As New List(Of String)
        Dim q As New List(Of Token) From {t(0)}
        For Each part In SplitComma(t, 1, fromIdx)
            targets.Add(part(0).Text)
            If q.Count > 1 Then q.Add(New Token("o"c, ","))
            q.AddRange(part.Skip(2))
        Next
        q.AddRange(t.Skip(fromIdx))
        Dim types As List(Of ColType) = Nothing
        Using cmd = Command(Rewriter.ToSqlite(q, Me, types))
            Using r = cmd.ExecuteReader()
                While r.Read()
                    For i = 0 To targets.Count - 1
                        Dim v As Var = Nothing
                        If Not vars.TryGetValue(targets(i), v) Then Throw New TSqlException(137, "Must declare the scalar variable """ & targets(i) & """.")
                        v.Value = Values.Coerce(r.GetValue(i), v.Type)
                    Next
                End While
            End Using
        End Using
    End Sub

    ''' <summary>Runs a statement on SQLite; a result set goes back with SQL Server column types, otherwise the row count.</summary>
    Private Sub Query(t As List(Of Token), w As TdsWriter, inProc As Boolean, ddl As Boolean)
        If t.Any(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals("sysdatabases", StringComparison.OrdinalIgnoreCase)) Then SysDatabases()
        Dim inferred As List(Of ColType) = Nothing
        Dim text = Rewriter.ToSqlite(t, Me, inferred, ddl)
        Using cmd = Command(text)
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    Dim isDml = t(0).Is("insert", "update", "delete")
                    LastRowCount = If(isDml, Math.Max(0, r.RecordsAffected), 0)
                    w.Done(DoneToken(inProc), If(isDml, &H10, 0), If(t(0).Is("insert"), &HC3, If(t(0).Is("update"), &HC5, If(t(0).Is("delete"), &HC4, 0))), LastRowCount)
                    Return
                End If
                Dim n = r.FieldCount
                Dim rows As New List(Of Object())
                Dim declared(n - 1) As String
                Dim first = True
                While r.Read()
                    Dim row(n - 1) As Object
                    r.GetValues(row)
                    rows.Add(row)
                    If first Then
                        For i = 0 To n - 1 : declared(i) = r.GetDataTypeName(i) : Next
                        first = False
                    End If
                End While
                Dim names As New List(Of String)
                Dim types As New List(Of ColType)
                Dim origin As Data.DataTable = Nothing
                For i = 0 To n - 1
                    Dim name = r.GetName(i)
                    If Regex.IsMatch(name, "[()'+*/|]| COLLATE |^-?[\d.]+$|^(?i:null$|case )") Then name = ""
                    names.Add(name)
                    Dim ct As ColType = Nothing
                    If inferred IsNot Nothing AndAlso inferred.Count = n Then ct = inferred(i)
                    If ct Is Nothing AndAlso rows.Count = 0 Then
                        Try
                            declared(i) = r.GetDataTypeName(i)
                        Catch ex As Exception
                        End Try
                    End If
                    If ct Is Nothing AndAlso declared(i) IsNot Nothing AndAlso Not {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(declared(i)) Then
                        ct = ColType.FromName(declared(i))
                        ' the reader names the declared type without "(p,s)": a decimal takes them from its table's column
                        If ct IsNot Nothing AndAlso ct.Kind = "decimal" Then
                            If origin Is Nothing Then origin = r.GetSchemaTable()
                            ct = If(ColumnType(Values.ToText(origin.Rows(i)("BaseColumnName"))), ct)
                        End If
                    End If
                    If ct Is Nothing Then ct = FromValues(rows, i)
                    ' widen where the values need it
                    Dim c = i
                    If ct.Kind = "int" AndAlso rows.Any(Function(x) TypeOf x(c) Is Long AndAlso (CLng(x(c)) > Integer.MaxValue OrElse CLng(x(c)) < Integer.MinValue)) Then ct = New ColType("bigint")
                    If (ct.Kind = "nvarchar" OrElse ct.Kind = "varbinary") AndAlso rows.Any(Function(x) (TypeOf x(c) Is String AndAlso DirectCast(x(c), String).Length > 4000) OrElse (TypeOf x(c) Is Byte() AndAlso DirectCast(x(c), Byte()).Length > 8000)) Then
                        ct = New ColType(ct.Kind) With {.Max = True}
                    End If
                    types.Add(ct)
                Next
                w.ColMetadata(names, types)
                For Each row In rows
                    w.Row(row, types)
                Next
                LastRowCount = rows.Count
                w.Done(DoneToken(inProc), &H10, &HC1, rows.Count)
            End Using
        End Using
    End Sub

    Private Shared Function FromValues(rows As List(Of Object()), i As Integer) As ColType
        Dim kinds = rows.Select(Function(x) x(i)).Where(Function(x) Not Values.IsNull(x)).Select(Function(x) x.GetType()).Distinct().ToList()
        If kinds.Count = 0 Then Return New ColType("int")
        If kinds.Contains(GetType(String)) Then Return New ColType("nvarchar")
        If kinds.Contains(GetType(Byte())) Then Return New ColType("varbinary")
        ' decimals are kept as REAL, so a REAL computed from them is a decimal again
        If kinds.Contains(GetType(Double)) Then
            Dim scale = rows.Select(Function(x) x(i)).OfType(Of Double)().Select(Function(d) Math.Max(0, d.ToString("R", Globalization.CultureInfo.InvariantCulture).Length - d.ToString("R", Globalization.CultureInfo.InvariantCulture).IndexOf("."c) - 1)).DefaultIfEmpty(0).Max()
            Return New ColType("decimal", Math.Min(6, If(scale > 12, 6, scale)))
        End If
        Return New ColType("int")
    End Function

    ''' <summary>master..SYSDATABASES: the database files in the data folder, as a temporary table of this session.</summary>
    Private Sub SysDatabases()
        Sql("CREATE TEMP TABLE IF NOT EXISTS sysdatabases(name nvarchar(128) COLLATE TSQL, dbid smallint, filename nvarchar(260), crdate datetime); DELETE FROM temp.sysdatabases")
        Dim names = {"master"}.Concat(DatabaseFiles(DataDir).Keys.Where(Function(k) Not k.Equals("master", StringComparison.OrdinalIgnoreCase))).ToList()
        For i = 0 To names.Count - 1
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "INSERT INTO temp.sysdatabases VALUES ($n, $i, $f, $d)"
                Dim p = DbPath(names(i))
                cmd.Parameters.AddWithValue("$n", names(i))
                cmd.Parameters.AddWithValue("$i", i + 1)
                cmd.Parameters.AddWithValue("$f", p)
                cmd.Parameters.AddWithValue("$d", Values.DateText(If(File.Exists(p), File.GetCreationTime(p), Date.Now)))
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Public Sub CreateDatabase(name As String)
        Dim s As New Session(DataDir)
        s.Open(name, True)
        s.Close()
    End Sub

    ''' <summary>sp_attach_db / RESTORE: the file (a SQLite file written by BACKUP) becomes database name.</summary>
    Private Sub Attach(name As String, file As String, replace As Boolean)
        If Not IO.File.Exists(file) Then Throw New TSqlException(5120, "Unable to open the physical file """ & file & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
        Dim head(15) As Byte
        Using f = IO.File.OpenRead(file)
            f.ReadAtLeast(head, 16, False)
        End Using
        If Text.Encoding.ASCII.GetString(head) <> "SQLite format 3" & ChrW(0) Then Throw New TSqlException(5172, "The header for file '" & file & "' is not a valid database file header. The FILE SIZE property is incorrect.")
        If Not replace AndAlso Exists(name) Then Throw New TSqlException(1801, "Database '" & name & "' already exists. Choose a different database name.")
        Dim target = DbPath(name)
        If Not Path.GetFullPath(file).Equals(Path.GetFullPath(target)) Then IO.File.Copy(file, target, True)
    End Sub

    ' ---------------------------------------------------------------- procedures
    Private Sub CreateProcedure(t As List(Of Token))
        Dim i = 2
        If i + 2 < t.Count AndAlso t(i + 1).Is(".") Then i += 2
        Dim name = t(i).Text
        i += 1
        Dim asIdx = i, d = 0
        While asIdx < t.Count AndAlso Not (d = 0 AndAlso t(asIdx).Is("as"))
            If t(asIdx).Is("(") Then d += 1
            If t(asIdx).Is(")") Then d -= 1
            asIdx += 1
        End While
        Dim ps As New List(Of String)
        Dim from = i, until = asIdx
        If from < until AndAlso t(from).Is("(") Then from += 1 : until = Rewriter.Close(t, i)
        For Each part In SplitComma(t, from, until)
            If part.Count = 0 OrElse part(0).Kind <> "v"c Then Continue For
            Dim j = If(part.Count > 1 AndAlso part(1).Is("as"), 2, 1)
            Dim eq = part.FindIndex(Function(x) x.Is("="))
            Dim outp = part.FindIndex(Function(x) x.Is("output", "out", "readonly"))
            Dim typeEnd = If(eq >= 0, eq, If(outp >= 0, outp, part.Count))
            Dim typeName = String.Concat(part.GetRange(j, typeEnd - j).Select(Function(x) x.Text))
            Dim def = If(eq >= 0, Rewriter.Emit(part.GetRange(eq + 1, If(outp > eq, outp, part.Count) - eq - 1)), "")
            ps.Add(part(0).Text & vbTab & typeName & vbTab & def & vbTab & If(outp >= 0, "1", "0") & vbTab & If(eq >= 0, "1", "0"))
        Next
        Dim body = t.GetRange(asIdx + 1, t.Count - asIdx - 1)
        If body.Count > 1 AndAlso body(0).Is("begin") AndAlso Not body(1).Is("tran", "transaction") AndAlso body(body.Count - 1).Is("end") Then body = body.GetRange(1, body.Count - 2)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = If(t(0).Is("alter"), "INSERT OR REPLACE", "INSERT") & " INTO __procs VALUES ($n, $p, $b)"
            cmd.Parameters.AddWithValue("$n", name)
            cmd.Parameters.AddWithValue("$p", String.Join(vbLf, ps))
            cmd.Parameters.AddWithValue("$b", Rewriter.Emit(body))
            Try
                cmd.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New TSqlException(2714, "There is already an object named '" & name & "' in the database.")
            End Try
        End Using
    End Sub

    ''' <summary>EXEC [@r =] name [@p =] value [OUTPUT], ... inside a batch.</summary>
    Private Sub ExecStatement(t As List(Of Token), w As TdsWriter, inProc As Boolean)
        Dim i = 1
        Dim retVar As String = Nothing
        If t.Count > 3 AndAlso t(1).Kind = "v"c AndAlso t(2).Is("=") Then retVar = t(1).Text : i = 3
        Dim name = t(i).Text
        While i + 2 < t.Count AndAlso t(i + 1).Is(".")
            i += 2 : name = t(i).Text
        End While
        Dim args As New List(Of Arg)
        Dim outTargets As New Dictionary(Of Arg, String)
        For Each part In SplitComma(t, i + 1, t.Count)
            Dim a As New Arg
            If part.Count > 2 AndAlso part(0).Kind = "v"c AndAlso part(1).Is("=") Then a.Name = part(0).Text : part = part.Skip(2).ToList()
            If part.Count > 0 AndAlso part(part.Count - 1).Is("output", "out") Then
                a.Output = True : part = part.Take(part.Count - 1).ToList()
                If part.Count = 1 AndAlso part(0).Kind = "v"c Then outTargets(a) = part(0).Text
            End If
            a.Value = Eval(part)
            args.Add(a)
        Next
        Call_(name, args, w)
        For Each kv In outTargets
            Dim v As Var = Nothing
            If vars.TryGetValue(kv.Value, v) Then v.Value = Values.Coerce(kv.Key.Value, v.Type)
        Next
        ' Here the return variable always gets 0, because a value after RETURN is discarded. SQL
        ' Server stores the integer that the procedure returned.
        If retVar IsNot Nothing AndAlso vars.ContainsKey(retVar) Then vars(retVar).Value = 0L
    End Sub

    ''' <summary>Runs a system or stored procedure; output arguments get their new values.</summary>
    Public Sub Call_(name As String, args As List(Of Arg), w As TdsWriter)
        Dim lname = name.ToLowerInvariant()
        Dim argOf = Function(pname As String, pos As Integer) As Object
                        Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(pname, StringComparison.OrdinalIgnoreCase))
                        If a Is Nothing AndAlso pos < args.Count AndAlso args(pos).Name Is Nothing Then a = args(pos)
                        Return If(a Is Nothing, Nothing, a.Value)
                    End Function
        Select Case lname
            Case "sp_executesql"
                Dim saved = vars
                vars = New Dictionary(Of String, Var)(StringComparer.OrdinalIgnoreCase)
                Dim decl = Values.ToText(argOf("@params", 1))
                Dim declTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                If decl IsNot Nothing Then
                    Dim dt = Rewriter.Tokenize(decl)
                    For Each part In SplitComma(dt, 0, dt.Count)
                        If part.Count > 1 Then declTypes(part(0).Text) = String.Concat(part.Skip(1).Where(Function(x) Not x.Is("output", "out")).Select(Function(x) x.Text))
                    Next
                End If
                For Each a In args.Skip(2)
                    If a.Name Is Nothing Then Continue For
                    Dim tn As String = Nothing
                    If Not declTypes.TryGetValue(a.Name, tn) Then tn = a.Type
                    vars(a.Name) = New Var(a.Value, If(tn, a.Type))
                Next
                Try
                    RunOrThrow(Values.ToText(argOf("@stmt", 0)), w)
                    For Each a In args.Where(Function(x) x.Output AndAlso x.Name IsNot Nothing AndAlso vars.ContainsKey(x.Name))
                        a.Value = vars(a.Name).Value
                    Next
                Finally
                    vars = saved
                End Try
            Case "sp_attach_db", "sp_attach_single_file_db"
                Attach(Values.ToText(argOf("@dbname", 0)), Values.ToText(argOf("@filename1", 1)), False)
            Case "sp_detach_db"
                Dim db = Values.ToText(argOf("@dbname", 0))
                If Not Exists(db) Then Throw New TSqlException(15010, "The database '" & db & "' does not exist. Supply a valid database name.")
                SqliteConnection.ClearAllPools()
                ' Here sp_detach_db renames the file with a .detached suffix. SQL Server leaves
                ' detached files in place under their names.
                File.Move(DbPath(db), DbPath(db) & ".detached", True)
            Case Else
                Dim ps As String = Nothing, body As String = Nothing
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "SELECT params, body FROM __procs WHERE name = $n"
                    cmd.Parameters.AddWithValue("$n", name)
                    Using r = cmd.ExecuteReader()
                        If r.Read() Then ps = r.GetString(0) : body = r.GetString(1)
                    End Using
                End Using
                If body Is Nothing Then Throw New TSqlException(2812, "Could not find stored procedure '" & name & "'.")
                Dim locals As New Dictionary(Of String, Var)(StringComparer.OrdinalIgnoreCase)
                Dim pos = 0
                Dim paramNames As New List(Of String)
                For Each line In ps.Split(vbLf).Where(Function(x) x.Length > 0)
                    Dim f = line.Split(vbTab)
                    paramNames.Add(f(0))
                    Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(f(0), StringComparison.OrdinalIgnoreCase))
                    If a Is Nothing AndAlso pos < args.Count AndAlso args(pos).Name Is Nothing Then a = args(pos)
                    pos += 1
                    Dim v As Object
                    If a IsNot Nothing Then
                        v = a.Value
                    ElseIf f(4) = "1" Then
                        v = Eval(Rewriter.Tokenize(f(2)))
                    Else
                        Throw New TSqlException(201, "Procedure or function '" & name & "' expects parameter '" & f(0) & "', which was not supplied.")
                    End If
                    locals(f(0)) = New Var(Values.Coerce(v, f(1)), f(1))
                Next
                For Each a In args.Where(Function(x) x.Name IsNot Nothing)
                    If Not paramNames.Contains(a.Name, StringComparer.OrdinalIgnoreCase) Then Throw New TSqlException(8145, a.Name & " is not a parameter for procedure " & name & ".")
                Next
                Dim saved = vars
                vars = locals
                Try
                    RunOrThrow(body, w)
                    For Each a In args.Where(Function(x) x.Output)
                        Dim pn = If(a.Name, If(args.IndexOf(a) < paramNames.Count, paramNames(args.IndexOf(a)), Nothing))
                        If pn IsNot Nothing AndAlso vars.ContainsKey(pn) Then a.Value = vars(pn).Value : a.Type = vars(pn).Type
                    Next
                Finally
                    vars = saved
                End Try
        End Select
    End Sub

    Private Sub RunOrThrow(sqlText As String, w As TdsWriter)
        Try
            ExecList(Rewriter.SplitStatements(Rewriter.Tokenize(If(sqlText, ""))), w, True)
        Catch ex As ReturnSignal
        End Try
    End Sub

    Private Class ReturnSignal
        Inherits Exception
    End Class

    Private Sub ExecList(sts As List(Of List(Of Token)), w As TdsWriter, inProc As Boolean)
        Dim i = 0
        While i < sts.Count
            i = ExecUnit(sts, i, True, w, inProc)
        End While
    End Sub

    Private Function Truth(cond As List(Of Token)) As Boolean
        Dim e As New List(Of Token) From {New Token("w"c, "CASE"), New Token("w"c, "WHEN")}
        e.AddRange(cond)
        e.AddRange(Rewriter.Tokenize("THEN 1 ELSE 0 END"))
        Return Values.ToNumber(Eval(e)) = 1
    End Function

    ''' <summary>Runs (or, when run is off, skips) the statement at i with what belongs to it: BEGIN ... END,
    ''' IF ... ELSE, WHILE. Returns the index after it.</summary>
    Private Function ExecUnit(sts As List(Of List(Of Token)), i As Integer, run As Boolean, w As TdsWriter, inProc As Boolean) As Integer
        Dim st = sts(i)
        If st(0).Is("begin") AndAlso st.Count = 1 Then
            Dim j = i + 1
            While j < sts.Count AndAlso Not (sts(j)(0).Is("end") AndAlso sts(j).Count = 1)
                j = ExecUnit(sts, j, run, w, inProc)
            End While
            Return j + 1
        End If
        If st(0).Is("if") Then
            Dim cond = run AndAlso Truth(st.GetRange(1, st.Count - 1))
            Dim j = If(i + 1 < sts.Count, ExecUnit(sts, i + 1, cond, w, inProc), i + 1)
            If j < sts.Count AndAlso sts(j)(0).Is("else") AndAlso sts(j).Count = 1 Then j = ExecUnit(sts, j + 1, run AndAlso Not cond, w, inProc)
            Return j
        End If
        If st(0).Is("while") Then
            Dim n = 0
            Do
                Dim c = run AndAlso Truth(st.GetRange(1, st.Count - 1))
                Dim j = ExecUnit(sts, i + 1, c, w, inProc)
                If Not c Then Return j
                n += 1
                ' Here the loop throws once its body has run 100001 times. SQL Server puts no cap
                ' on WHILE iterations.
                If n > 100000 Then Throw New TSqlException(50000, "WHILE ran more than 100000 times.")
            Loop
        End If
        If run Then Execute(st, w, inProc)
        Return i + 1
    End Function
End Class
