' Stand-in for SQL Server: reads T-SQL into tokens and rewrites it for SQLite (TOP, +, [names], convert, PIVOT, ...),
' and works out the SQL Server type of each selected column.
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Turns T-SQL text into kinded tokens, splits a batch into statements, and rewrites each
''' statement's tokens into SQLite text, working out SQL Server column types along the way. Column
''' and variable types come from an ISchema. LocalSchema layers the types of derived-table aliases
''' over that schema. TableDdl separately reshapes CREATE TABLE and ALTER TABLE ADD columns. Lexing
''' errors surface as TSqlException with a SQL Server error number.
''' </summary>
Public Class Token
    Public Kind As Char   ' w word, q [quoted] name, s string, n number, v @variable, o operator
    Public Text As String
    Public Sub New(kind As Char, text As String)
        Me.Kind = kind : Me.Text = text
    End Sub
    Public Function [Is](ParamArray words As String()) As Boolean
        If Kind <> "w"c AndAlso Kind <> "o"c Then Return False
        For Each x In words
            If String.Equals(Text, x, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
    Public ReadOnly Property Name As String
        Get
            Return If(Kind = "w"c OrElse Kind = "q"c, Text, Nothing)
        End Get
    End Property
    Public Overrides Function ToString() As String
        Select Case Kind
            Case "q"c : Return """" & Text.Replace("""", """""") & """"
            Case "s"c : Return "'" & Text.Replace("'", "''") & "'"
            Case Else : Return Text
        End Select
    End Function
End Class

''' <summary>What the rewriter asks of the session: declared types of columns and variables, columns of a query.</summary>
Public Interface ISchema
    Function ColumnType(name As String) As ColType
    Function VarType(name As String) As ColType
    Function ColumnsOf(sqliteQuery As String) As List(Of String)
End Interface

Public Module Rewriter
    Private ReadOnly Boundary As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "select", "from", "where", "and", "or", "not", "as", "on", "then", "else", "when", "in", "like", "between", "is",
        "by", "having", "set", "values", "union", "all", "distinct", "top", "join", "order", "group", "escape", "collate",
        "return", "print", "declare", "into", "insert", "update", "delete", "exec", "execute", "over", "partition",
        ",", "=", "<>", "!=", "<", ">", "<=", ">=", ";", "case", "end", "(", ")"}
    Private ReadOnly StringFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "str", "rtrim", "ltrim", "substring", "substr", "replace", "upper", "lower", "left", "right", "space", "replicate",
        "concat", "format", "char", "nchar", "db_name", "newid", "datename", "trim", "reverse", "stuff"}
    Private ReadOnly IntFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "count", "year", "month", "day", "datepart", "datediff", "len", "charindex", "length", "ascii", "unicode",
        "row_number", "rank", "dense_rank", "ntile", "object_id", "sign"}
    Private ReadOnly SameFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "sum", "min", "max", "avg", "ifnull", "isnull", "coalesce", "nullif", "first_value", "last_value", "abs",
        "round", "floor", "ceiling", "lag", "lead"}
    Private ReadOnly StatementStart As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "select", "insert", "update", "delete", "declare", "set", "exec", "execute", "create", "drop", "alter", "backup",
        "use", "begin", "commit", "rollback", "print", "truncate", "restore", "return", "if", "else", "while", "end",
        "raiserror", "throw"}

    ' ---------------------------------------------------------------- tokens
    Public Function Tokenize(sql As String) As List(Of Token)
        Dim t As New List(Of Token)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                If i >= n Then Throw New TSqlException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                i += 1
                t.Add(New Token("s"c, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                ' An unclosed [ or " name raises no error here; the name just runs to the end of
                ' the text, while SQL Server rejects such a batch.
                i += 1
                t.Add(New Token("q"c, sb.ToString()))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse "+-".Contains(sql(i + 1))) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                t.Add(New Token("n"c, sql.Substring(s, i - s)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim s = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".Contains(sql(i))) : i += 1 : End While
                t.Add(New Token(If(c = "@"c, "v"c, "w"c), sql.Substring(s, i - s)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    t.Add(New Token("o"c, two)) : i += 2
                Else
                    t.Add(New Token("o"c, c.ToString())) : i += 1
                End If
            End If
        End While
        Return t
    End Function

    Public Function Emit(t As IEnumerable(Of Token)) As String
        Return String.Join(" ", t.Select(Function(x) x.ToString()))
    End Function

    ''' <summary>Splits a batch into statements: at ';' and where a statement keyword starts a new statement.</summary>
    Public Function SplitStatements(t As List(Of Token)) As List(Of List(Of Token))
        Dim res As New List(Of List(Of Token))
        Dim cur As New List(Of Token)
        Dim depth = 0, caseDepth = 0
        For i = 0 To t.Count - 1
            Dim k = t(i)
            Dim inModule = cur.Count > 1 AndAlso cur(0).Is("create", "alter") AndAlso (cur(1).Is("procedure", "proc", "view", "function", "trigger") OrElse
                (cur.Count > 3 AndAlso cur(1).Is("or") AndAlso cur(3).Is("procedure", "proc", "view", "function", "trigger")))
            If k.Is(";") AndAlso depth = 0 AndAlso Not inModule Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Token) : Continue For
            End If
            If depth = 0 AndAlso caseDepth = 0 AndAlso cur.Count > 0 AndAlso k.Kind = "w"c AndAlso StatementStart.Contains(k.Text) _
                AndAlso Not inModule Then
                Dim prev = cur(cur.Count - 1)
                Dim newStmt = True
                If k.Is("select") AndAlso (prev.Is("union", "all", "except", "intersect") OrElse
                    (cur(0).Is("insert") AndAlso Not cur.Any(Function(x) x.Is("select", "values")))) Then newStmt = False
                If k.Is("set") AndAlso cur(0).Is("update") Then newStmt = False
                If k.Is("alter") AndAlso prev.Is("or") Then newStmt = False
                If k.Is("if") AndAlso prev.Is("table", "view", "procedure", "proc", "index", "database") Then newStmt = False
                If k.Is("delete", "update", "insert") AndAlso prev.Is("on", "for", "after", "of") Then newStmt = False
                If newStmt Then res.Add(cur) : cur = New List(Of Token)
            End If
            If k.Is("(") Then depth += 1
            If k.Is(")") Then depth -= 1
            If k.Is("case") Then caseDepth += 1
            If k.Is("end") AndAlso caseDepth > 0 Then caseDepth -= 1
            cur.Add(k)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    ''' <summary>For each "(" / CASE the index of its ")" / END and back.</summary>
    Public Function Matches(t As List(Of Token)) As Integer()
        Dim m(t.Count - 1) As Integer
        Dim st As New Stack(Of Integer)
        For i = 0 To t.Count - 1
            m(i) = -1
            If t(i).Is("(", "case") Then
                st.Push(i)
            ElseIf t(i).Is(")", "end") AndAlso st.Count > 0 Then
                Dim o = st.Pop() : m(o) = i : m(i) = o
            End If
        Next
        Return m
    End Function

    Public Function Close(t As List(Of Token), open As Integer) As Integer
        Dim d = 0
        For i = open To t.Count - 1
            If t(i).Is("(") Then d += 1
            If t(i).Is(")") Then d -= 1 : If d = 0 Then Return i
        Next
        Return t.Count - 1
    End Function

    ' ---------------------------------------------------------------- rewriting
    ''' <summary>Rewrites one T-SQL statement (as tokens) into SQLite text.</summary>
    Public Function ToSqlite(src As List(Of Token), ctx As ISchema, ByRef types As List(Of ColType), Optional ddl As Boolean = False) As String
        Dim t As New List(Of Token)(src)
        ' database and schema qualifiers: master..x, db.dbo.x, dbo.x
        Dim i = 0
        While i < t.Count
            ' The database part and the dbo schema are thrown away, so a name that points into
            ' another database resolves to the same-named table in the one SQLite database, unlike
            ' SQL Server.
            If i + 2 < t.Count AndAlso t(i).Name IsNot Nothing AndAlso t(i + 1).Is(".") AndAlso t(i + 2).Is(".") Then
                t.RemoveRange(i, 3) : Continue While
            End If
            If i + 3 < t.Count AndAlso t(i).Name IsNot Nothing AndAlso t(i + 1).Is(".") AndAlso String.Equals(t(i + 2).Name, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso t(i + 3).Is(".") Then
                t.RemoveRange(i, 4) : Continue While
            End If
            If i + 1 < t.Count AndAlso String.Equals(t(i).Name, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso t(i + 1).Is(".") AndAlso (i = 0 OrElse Not t(i - 1).Is(".")) Then
                t.RemoveRange(i, 2) : Continue While
            End If
            i += 1
        End While
        If t.Count > 0 AndAlso t(0).Is("delete") AndAlso t.Count > 1 AndAlso Not t(1).Is("from") Then t.Insert(1, New Token("w"c, "FROM"))
        If t.Count > 0 AndAlso t(0).Is("insert") AndAlso t.Count > 1 AndAlso Not t(1).Is("into") Then t.Insert(1, New Token("w"c, "INTO"))
        i = 0
        While i < t.Count
            Dim k = t(i)
            Dim nextOpen = i + 1 < t.Count AndAlso t(i + 1).Is("(")
            If k.Kind = "w"c Then
                Select Case k.Text.ToLowerInvariant()
                    Case "isnull" : If nextOpen Then k = New Token("w"c, "ifnull")
                    Case "substring" : If nextOpen Then k = New Token("w"c, "substr")
                    ' DATALENGTH becomes a character count here, because SQLite's length counts
                    ' characters of text, while SQL Server's DATALENGTH counts bytes, which is two
                    ' per character for nvarchar.
                    Case "datalength" : If nextOpen Then k = New Token("w"c, "length")
                    Case "getdate", "sysdatetime" : If nextOpen Then k = New Token("w"c, "tsql_now")
                    ' SCOPE_IDENTITY and @@IDENTITY both map to last_insert_rowid, so the
                    ' difference SQL Server makes between them is absent: in SQL Server,
                    ' @@IDENTITY also sees inserts made by triggers.
                    Case "scope_identity" : If nextOpen Then k = New Token("w"c, "last_insert_rowid")
                    Case "current_timestamp"
                        t.InsertRange(i + 1, {New Token("o"c, "("), New Token("o"c, ")")}) : k = New Token("w"c, "tsql_now")
                    Case "dateadd", "datediff", "datepart", "datename"
                        If nextOpen AndAlso i + 2 < t.Count AndAlso t(i + 2).Kind = "w"c Then t(i + 2) = New Token("s"c, t(i + 2).Text.ToLowerInvariant())
                    Case "convert"
                        If nextOpen Then
                            Dim j = i + 2, d = 0
                            Dim sb As New StringBuilder()
                            While j < t.Count AndAlso Not (d = 0 AndAlso t(j).Is(","))
                                If t(j).Is("(") Then d += 1
                                If t(j).Is(")") Then d -= 1
                                sb.Append(t(j).Text) : j += 1
                            End While
                            t.RemoveRange(i + 2, j - i - 2)
                            t.Insert(i + 2, New Token("s"c, sb.ToString().ToLowerInvariant()))
                            k = New Token("w"c, "tsql_convert")
                        End If
                    Case "cast"
                        ' cast(x AS type) -> tsql_convert('type', x): SQLite's CAST reads only a number prefix of text
                        If nextOpen Then
                            Dim c = Close(t, i + 1), d = 0, asAt = -1
                            For j = i + 2 To c - 1
                                If t(j).Is("(") Then d += 1
                                If t(j).Is(")") Then d -= 1
                                If d = 0 AndAlso t(j).Is("as") Then asAt = j
                            Next
                            If asAt > 0 Then
                                Dim typeText = String.Concat(t.GetRange(asAt + 1, c - asAt - 1).Select(Function(x) x.Text)).ToLowerInvariant()
                                Dim expr = t.GetRange(i + 2, asAt - i - 2)
                                t.RemoveRange(i, c - i + 1)
                                t.InsertRange(i, {New Token("w"c, "tsql_convert"), New Token("o"c, "("), New Token("s"c, typeText), New Token("o"c, ",")}.Concat(expr).Concat({New Token("o"c, ")")}))
                                Continue While
                            End If
                        End If
                    Case "with"
                        ' table and index hints: WITH (NOLOCK), WITH (PAD_INDEX = OFF, ...)
                        If nextOpen Then t.RemoveRange(i, Close(t, i + 1) - i + 1) : Continue While
                    ' Index storage options are dropped rather than honoured: CLUSTERED and
                    ' NONCLUSTERED here, the INCLUDE column list and the ON [PRIMARY] filegroup
                    ' just below.
                    Case "clustered", "nonclustered"
                        t.RemoveAt(i) : Continue While
                    Case "include"
                        If nextOpen AndAlso t(0).Is("create") Then t.RemoveRange(i, Close(t, i + 1) - i + 1) : Continue While
                    Case "on", "textimage_on"
                        If i + 1 < t.Count AndAlso String.Equals(t(i + 1).Name, "primary", StringComparison.OrdinalIgnoreCase) AndAlso (t(i + 1).Kind = "q"c OrElse i + 2 >= t.Count OrElse Not t(i + 2).Is("key")) Then
                            t.RemoveRange(i, 2) : Continue While
                        End If
                End Select
            ElseIf k.Kind = "v"c Then
                Select Case k.Text.ToLowerInvariant()
                    Case "@@rowcount" : k = New Token("w"c, "tsql_rowcount()")
                    Case "@@identity" : k = New Token("w"c, "last_insert_rowid()")
                    ' @@ERROR and @@TRANCOUNT are always 0 here, whereas SQL Server reports the
                    ' last statement's error number and the number of open transactions.
                    Case "@@error", "@@trancount" : k = New Token("n"c, "0")
                    ' @@VERSION is a fixed text here rather than the server's real version string.
                    Case "@@version" : k = New Token("s"c, "Microsoft SQL Server 2019 (stand-in on SQLite)")
                    Case Else
                        k = New Token("v"c, k.Text.ToLowerInvariant())
                End Select
            ElseIf k.Kind = "s"c Then
                Dim m = Regex.Match(k.Text, "^(\d{4})-(\d{1,2})-(\d{1,2})(?:[ T](\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d{1,3}))?)?)?$")
                If m.Success Then
                    Dim dt As Date
                    If Date.TryParse(k.Text, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dt) Then k = New Token("s"c, Values.DateText(dt))
                End If
            End If
            t(i) = k
            i += 1
        End While
        If Not ddl Then Concatenation(t, ctx)
        Top(t)
        Pivot(t, ctx)
        ' types of the selected columns; aliases of derived tables (innermost first) count as columns
        types = Nothing
        Dim local As New LocalSchema(ctx)
        Dim depth = 0
        Dim selects As New List(Of KeyValuePair(Of Integer, Integer))
        For j = 0 To t.Count - 1
            If t(j).Is("(") Then depth += 1
            If t(j).Is(")") Then depth -= 1
            If t(j).Is("select") AndAlso j > 0 Then selects.Add(New KeyValuePair(Of Integer, Integer)(j, depth))
        Next
        For Each sel In selects.OrderByDescending(Function(x) x.Value)
            Dim aliases As New List(Of String)
            Dim sub1 = SelectItems(t.GetRange(sel.Key, t.Count - sel.Key), aliases)
            If sub1 Is Nothing Then Continue For
            For x = 0 To sub1.Count - 1
                If aliases(x) Is Nothing Then Continue For
                Dim ct = Infer(sub1(x), Matches(sub1(x)), 0, sub1(x).Count, local)
                Dim had As ColType = Nothing
                local.Aliases.TryGetValue(aliases(x), had)
                If ct IsNot Nothing Then local.Aliases(aliases(x)) = Wider(had, ct)
            Next
        Next
        Dim items = SelectItems(t)
        If items IsNot Nothing AndAlso Not items.Any(Function(it) it.Count = 0 OrElse it(it.Count - 1).Is("*")) Then
            types = items.Select(Function(it) Infer(it, Matches(it), 0, it.Count, local)).ToList()
            ' the other branches of a UNION at the top level widen the types
            For Each sel In selects.Where(Function(x) x.Value = 0)
                Dim branch = SelectItems(t.GetRange(sel.Key, t.Count - sel.Key))
                If branch Is Nothing OrElse branch.Count <> types.Count Then Continue For
                For x = 0 To types.Count - 1
                    If types(x) IsNot Nothing Then types(x) = Wider(types(x), Infer(branch(x), Matches(branch(x)), 0, branch(x).Count, local))
                Next
            Next
        End If
        ' text literals and text variables compare like SQL Server: case- and trailing-blank-insensitive
        Dim out As New List(Of Token)
        For j = 0 To t.Count - 1
            out.Add(t(j))
            If ddl Then Continue For
            Dim isText = t(j).Kind = "s"c OrElse (t(j).Kind = "v"c AndAlso ctx.VarType(t(j).Text)?.Kind = "nvarchar")
            If isText AndAlso Not (j > 0 AndAlso t(j - 1).Is("collate")) AndAlso Not (j + 1 < t.Count AndAlso t(j + 1).Is("=") AndAlso j > 0 AndAlso t(j - 1).Is("set", ",", "select")) Then
                out.Add(New Token("w"c, "COLLATE TSQL"))
            End If
        Next
        Return Emit(out)
    End Function

    ''' <summary>Turns "+" into "||" in every chain of additions where one operand is text.</summary>
    Private Sub Concatenation(t As List(Of Token), ctx As ISchema)
        Dim m = Matches(t)
        For i = 0 To t.Count - 1
            If Not t(i).Is("+") Then Continue For
            Dim l = i - 1
            While l >= 0
                If t(l).Is(")", "end") AndAlso m(l) >= 0 Then l = m(l) - 1 : Continue While
                If Boundary.Contains(t(l).Text) AndAlso t(l).Kind <> "s"c AndAlso t(l).Kind <> "q"c Then Exit While
                l -= 1
            End While
            Dim r = i + 1
            While r < t.Count
                If t(r).Is("(", "case") AndAlso m(r) >= 0 Then r = m(r) + 1 : Continue While
                If Boundary.Contains(t(r).Text) AndAlso t(r).Kind <> "s"c AndAlso t(r).Kind <> "q"c Then
                    If Not (t(r).Is("over") OrElse (t(r).Is("(") AndAlso r > 0 AndAlso t(r - 1).Kind = "w"c)) Then Exit While
                End If
                r += 1
            End While
            If IsText(t, m, l + 1, r, ctx) Then
                Dim d = 0
                For j = l + 1 To r - 1
                    If t(j).Is("(", "case") Then d += 1
                    If t(j).Is(")", "end") Then d -= 1
                    If d = 0 AndAlso t(j).Is("+") Then t(j) = New Token("o"c, "||")
                Next
            End If
        Next
    End Sub

    ''' <summary>Does the expression t[a, b) give text?</summary>
    Private Function IsText(t As List(Of Token), m As Integer(), a As Integer, b As Integer, ctx As ISchema) As Boolean
        If a >= b Then Return False
        Dim ops As New List(Of Integer)
        Dim j = a
        While j < b
            If t(j).Kind = "s"c OrElse t(j).Is("||") Then Return True
            If t(j).Is("+") Then ops.Add(j)
            If t(j).Is("(", "case") AndAlso m(j) >= 0 Then j = m(j)
            j += 1
        End While
        If ops.Count > 0 Then
            Dim s = a
            For Each o In ops.Concat({b})
                If IsText(t, m, s, o, ctx) Then Return True
                s = o + 1
            Next
            Return False
        End If
        Dim ct = Infer(t, m, a, b, ctx)
        Return ct IsNot Nothing AndAlso ct.Kind = "nvarchar"
    End Function

    ''' <summary>Type of the expression t[a, b), or Nothing when it can't be told from the text.</summary>
    Public Function Infer(t As List(Of Token), m As Integer(), a As Integer, b As Integer, ctx As ISchema) As ColType
        If a >= b Then Return Nothing
        Dim f = t(a)
        If b - a = 1 Then
            Select Case f.Kind
                Case "s"c : Return New ColType("nvarchar")
                Case "n"c : Return If(f.Text.Contains("."), New ColType("decimal", f.Text.Length - f.Text.IndexOf("."c) - 1), New ColType("int"))
                Case "v"c : Return ctx.VarType(f.Text)
                Case "w"c, "q"c
                    If f.Is("null") Then Return Nothing
                    Return ctx.ColumnType(f.Text)
            End Select
            Return Nothing
        End If
        If b - a = 3 AndAlso t(a + 1).Is(".") Then Return ctx.ColumnType(t(a + 2).Text)
        If b - a = 2 AndAlso f.Is("COLLATE TSQL") Then Return Nothing
        If b - a >= 2 AndAlso t(b - 1).Is("COLLATE TSQL") Then Return Infer(t, m, a, b - 1, ctx)
        ' whole range one unit?
        Dim unitEnd = -1
        If f.Is("(", "case") AndAlso m(a) >= 0 Then unitEnd = m(a)
        If f.Kind = "w"c AndAlso t(a + 1).Is("(") AndAlso m(a + 1) >= 0 Then
            unitEnd = m(a + 1)
            If unitEnd + 1 < b AndAlso t(unitEnd + 1).Is("over") AndAlso unitEnd + 2 < b AndAlso m(unitEnd + 2) >= 0 Then unitEnd = m(unitEnd + 2)
        End If
        If unitEnd = b - 1 Then
            If f.Is("(") Then
                If t(a + 1).Is("select") Then
                    Dim items = SelectItems(t.GetRange(a + 1, b - a - 2))
                    If items IsNot Nothing AndAlso items.Count > 0 Then Return Infer(items(0), Matches(items(0)), 0, items(0).Count, ctx)
                    Return Nothing
                End If
                Return Infer(t, m, a + 1, b - 1, ctx)
            End If
            If f.Is("case") Then
                Dim best As ColType = Nothing
                For j = a + 1 To b - 2
                    If t(j).Is("then", "else") Then
                        Dim e = j + 1
                        While e < b - 1 AndAlso Not t(e).Is("when", "else")
                            If t(e).Is("(", "case") AndAlso m(e) >= 0 Then e = m(e)
                            e += 1
                        End While
                        best = Wider(best, Infer(t, m, j + 1, Math.Min(e, b - 1), ctx))
                        j = e - 1
                    ElseIf t(j).Is("(", "case") AndAlso m(j) >= 0 Then
                        j = m(j)
                    End If
                Next
                Return best
            End If
            Dim name = f.Text.ToLowerInvariant()
            Dim argEnd = a + 2
            While argEnd < m(a + 1) AndAlso Not t(argEnd).Is(",")
                If t(argEnd).Is("(", "case") AndAlso m(argEnd) >= 0 Then argEnd = m(argEnd)
                argEnd += 1
            End While
            If name = "cast" Then
                For j = a + 2 To m(a + 1) - 1
                    If t(j).Is("as") Then Return ColType.FromName(String.Concat(t.GetRange(j + 1, m(a + 1) - j - 1).Select(Function(x) x.Text)))
                Next
            End If
            If name = "tsql_convert" Then Return ColType.FromName(t(a + 2).Text)
            If StringFuncs.Contains(name) Then Return New ColType("nvarchar")
            If IntFuncs.Contains(name) Then Return New ColType("int")
            If name = "tsql_now" OrElse name = "dateadd" Then Return New ColType("datetime")
            If SameFuncs.Contains(name) Then
                Dim ct = Infer(t, m, a + 2, argEnd, ctx)
                If ct IsNot Nothing AndAlso name = "sum" AndAlso ct.Kind <> "nvarchar" AndAlso (ct.Kind = "tinyint" OrElse ct.Kind = "smallint" OrElse ct.Kind = "bit") Then Return New ColType("int")
                If ct IsNot Nothing AndAlso (name = "sum" OrElse name = "avg") AndAlso ct.Kind = "decimal" Then Return New ColType("decimal", ct.Scale)
                If ct Is Nothing AndAlso (name = "ifnull" OrElse name = "coalesce" OrElse name = "isnull") AndAlso argEnd < m(a + 1) Then
                    Return Infer(t, m, argEnd + 1, m(a + 1), ctx)
                End If
                Return ct
            End If
            Return Nothing
        End If
        ' arithmetic: the widest operand type
        Dim result As ColType = Nothing
        Dim s = a, jj = a
        Dim sawOp = False
        While jj <= b
            If jj = b AndAlso Not sawOp Then Return Nothing
            If jj = b OrElse t(jj).Is("+", "-", "*", "/", "%", "||") Then
                If jj < b AndAlso t(jj).Is("||") Then Return New ColType("nvarchar")
                If jj < b Then sawOp = True
                If jj > s Then
                    Dim ct = Infer(t, m, s, jj, ctx)
                    If ct Is Nothing Then Return Nothing
                    If result Is Nothing OrElse Rank(ct) > Rank(result) Then result = If(ct.Kind = "decimal", New ColType("decimal", ct.Scale), ct)
                    If jj < b AndAlso t(jj).Is("/") AndAlso ct.Kind = "decimal" Then result = New ColType("decimal", Math.Max(ct.Scale, 6))
                End If
                s = jj + 1
            ElseIf t(jj).Is("(", "case") AndAlso m(jj) >= 0 Then
                jj = m(jj)
            ElseIf Boundary.Contains(t(jj).Text) AndAlso t(jj).Kind = "w"c Then
                Return Nothing
            End If
            jj += 1
        End While
        Return If(sawOp, result, Nothing)
    End Function

    Public Function Wider(a As ColType, b As ColType) As ColType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        Return If(Rank(b) > Rank(a) OrElse (b.Kind = a.Kind AndAlso b.Scale > a.Scale), b, a)
    End Function

    Private Function Rank(c As ColType) As Integer
        Return Array.IndexOf({"bit", "tinyint", "smallint", "int", "bigint", "decimal", "real", "float", "datetime", "nvarchar", "varbinary"}, c.Kind)
    End Function

    ''' <summary>The items of the first select list at the top level (aliases removed), or Nothing.</summary>
    Public Function SelectItems(t As List(Of Token), Optional aliases As List(Of String) = Nothing) As List(Of List(Of Token))
        Dim i = 0
        While i < t.Count AndAlso t(i).Is("(") : i += 1 : End While
        If i >= t.Count OrElse Not t(i).Is("select") Then Return Nothing
        i += 1
        If i < t.Count AndAlso t(i).Is("distinct", "all") Then i += 1
        If i < t.Count AndAlso t(i).Is("top") Then
            i += If(i + 1 < t.Count AndAlso t(i + 1).Is("("), Close(t, i + 1) - i + 1, 2)
            If i < t.Count AndAlso t(i).Is("percent") Then i += 1
        End If
        Dim items As New List(Of List(Of Token))
        Dim cur As New List(Of Token)
        Dim d = 0
        While i < t.Count
            Dim k = t(i)
            If d = 0 AndAlso (k.Is("from", "into", "union", "order", "where", "group", "having", "except", "intersect", ")", "limit")) Then Exit While
            If k.Is("(") Then d += 1
            If k.Is(")") Then d -= 1
            If d = 0 AndAlso k.Is(",") Then items.Add(cur) : cur = New List(Of Token) Else cur.Add(k)
            i += 1
        End While
        items.Add(cur)
        For x = 0 To items.Count - 1
            Dim it = items(x)
            Dim aliasName As String = Nothing
            If it.Count >= 3 AndAlso it(it.Count - 2).Is("as") Then
                aliasName = it(it.Count - 1).Text
                it = it.GetRange(0, it.Count - 2)
            ElseIf it.Count >= 3 AndAlso it(1).Is("=") AndAlso it(0).Kind <> "v"c AndAlso (it(0).Kind = "w"c OrElse it(0).Kind = "q"c) Then
                aliasName = it(0).Text
                it = it.GetRange(2, it.Count - 2)
            ElseIf it.Count >= 2 AndAlso (it(it.Count - 1).Kind = "w"c OrElse it(it.Count - 1).Kind = "q"c OrElse it(it.Count - 1).Kind = "s"c) _
                AndAlso Not it(it.Count - 1).Is("end", "COLLATE TSQL") AndAlso Not it(it.Count - 2).Is(".", "+", "-", "*", "/", "||", "collate") Then
                aliasName = it(it.Count - 1).Text
                it = it.GetRange(0, it.Count - 1)
            End If
            items(x) = it
            aliases?.Add(aliasName)
        Next
        Return items
    End Function

    ''' <summary>SELECT TOP n ... becomes ... LIMIT n (a branch of a UNION is wrapped in a sub-select).</summary>
    Private Sub Top(t As List(Of Token))
        For i = t.Count - 1 To 0 Step -1
            If Not t(i).Is("top") OrElse i = 0 Then Continue For
            Dim sel = i - 1
            If t(sel).Is("distinct", "all") Then sel -= 1
            If sel < 0 OrElse Not t(sel).Is("select") Then Continue For
            Dim countEnd = If(i + 1 < t.Count AndAlso t(i + 1).Is("("), Close(t, i + 1), i + 1)
            Dim n = t.GetRange(i + 1, countEnd - i)
            Dim cut = countEnd - i + 1
            ' PERCENT is dropped and the number is treated as a row count, so TOP 10 PERCENT
            ' returns 10 rows here, where SQL Server returns ten percent of the rows.
            If countEnd + 1 < t.Count AndAlso t(countEnd + 1).Is("percent") Then cut += 1
            t.RemoveRange(i, cut)
            ' end of this select: a closing parenthesis below it, or the end; a UNION at its level ends a branch
            Dim d = 0, e = sel + 1, union = -1
            While e < t.Count
                If t(e).Is("(") Then d += 1
                If t(e).Is(")") Then
                    If d = 0 Then Exit While
                    d -= 1
                End If
                If d = 0 AndAlso union < 0 AndAlso t(e).Is("union", "except", "intersect") Then union = e
                If d = 0 AndAlso union < 0 AndAlso t(e).Is("order") AndAlso sel > 0 AndAlso t(sel - 1).Is("union", "all") Then union = e
                e += 1
            End While
            Dim isBranch = union >= 0 OrElse (sel > 0 AndAlso t(sel - 1).Is("union", "all", "except", "intersect"))
            If isBranch Then
                Dim stop1 = If(union >= 0, union, e)
                t.Insert(stop1, New Token("o"c, ")"))
                t.InsertRange(stop1, {New Token("w"c, "LIMIT")}.Concat(n))
                t.InsertRange(sel, {New Token("w"c, "SELECT"), New Token("o"c, "*"), New Token("w"c, "FROM"), New Token("o"c, "(")})
            Else
                t.InsertRange(e, {New Token("w"c, "LIMIT")}.Concat(n))
            End If
        Next
    End Sub

    ''' <summary>(query) AS a PIVOT (agg(v) FOR c IN ([x],[y])) AS p  becomes a grouped query with agg(CASE WHEN c=x THEN v END).</summary>
    Private Sub Pivot(t As List(Of Token), ctx As ISchema)
        Do
            Dim p = -1
            For i = 0 To t.Count - 1
                If t(i).Is("pivot") AndAlso i + 1 < t.Count AndAlso t(i + 1).Is("(") Then p = i : Exit For
            Next
            If p < 0 Then Return
            Dim aliasIdx = p - 1
            Dim qClose = If(t(aliasIdx - 1).Is("as"), aliasIdx - 2, aliasIdx - 1)
            Dim m = Matches(t)
            Dim qOpen = m(qClose)
            Dim inner = Emit(t.GetRange(qOpen, qClose - qOpen + 1))
            Dim pClose = m(p + 1)
            Dim agg = t(p + 2).Text
            Dim aggClose = m(p + 3)
            Dim valueExpr = t.GetRange(p + 4, aggClose - p - 4)
            Dim forIdx = aggClose + 1
            Dim pivCol = t(forIdx + 1)
            Dim listOpen = forIdx + 3
            Dim vals = t.GetRange(listOpen + 1, m(listOpen) - listOpen - 1).Where(Function(x) Not x.Is(",")).ToList()
            Dim endIdx = pClose + 1
            If endIdx < t.Count AndAlso t(endIdx).Is("as") Then endIdx += 1
            Dim pAlias = t(endIdx)
            Dim cols = ctx.ColumnsOf("SELECT * FROM " & inner & " LIMIT 0")
            Dim valueNames = valueExpr.Where(Function(x) x.Name IsNot Nothing).Select(Function(x) x.Text)
            Dim others = cols.Where(Function(c) Not c.Equals(pivCol.Text, StringComparison.OrdinalIgnoreCase) AndAlso Not valueNames.Contains(c, StringComparer.OrdinalIgnoreCase)).ToList()
            Dim sb As New StringBuilder("( SELECT ")
            For Each c In others
                sb.Append("""").Append(c).Append(""", ")
            Next
            For j = 0 To vals.Count - 1
                Dim v = vals(j).Text
                Dim lit = If(Double.TryParse(v, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, Nothing), v, "'" & v.Replace("'", "''") & "'")
                sb.Append(agg).Append("(CASE WHEN ").Append(pivCol.ToString()).Append(" = ").Append(lit).Append(" THEN ").Append(Emit(valueExpr)).Append(" END) AS """).Append(v).Append("""")
                If j < vals.Count - 1 Then sb.Append(", ")
            Next
            sb.Append(" FROM ").Append(inner).Append(" AS ").Append(t(aliasIdx).ToString())
            If others.Count > 0 Then sb.Append(" GROUP BY ").Append(String.Join(", ", others.Select(Function(c) """" & c & """")))
            sb.Append(" ) AS ").Append(pAlias.ToString())
            t.RemoveRange(qOpen, endIdx - qOpen + 1)
            t.InsertRange(qOpen, Tokenize(sb.ToString()))
        Loop
    End Sub

    ' ---------------------------------------------------------------- DDL
    ''' <summary>Column types of CREATE TABLE / ALTER TABLE ADD: decimals stored as REAL, text with the T-SQL collation.</summary>
    Public Function TableDdl(src As List(Of Token)) As List(Of Token)
        Dim t As New List(Of Token)(src)
        t.RemoveAll(Function(x) x.Is("clustered", "nonclustered"))
        Dim i = 0
        ' IDENTITY(1,1), COLLATE x, NOT FOR REPLICATION, ROWGUIDCOL go; an identity column that is the whole key
        ' (or the table has none) becomes SQLite's INTEGER PRIMARY KEY AUTOINCREMENT
        While i < t.Count
            If t(i).Is("identity") Then
                ' IDENTITY's seed and increment are discarded, so numbering follows SQLite's
                ' AUTOINCREMENT instead of the declared values. An identity column that is not the
                ' whole primary key loses auto-numbering altogether, which SQL Server would still
                ' provide.
                t.RemoveRange(i, If(i + 1 < t.Count AndAlso t(i + 1).Is("("), Close(t, i + 1) - i + 1, 1))
                If t(0).Is("create") Then
                    Dim st = i - 1, d = 0
                    While st > 0
                        If t(st).Is(")") Then d += 1
                        If t(st).Is("(") Then
                            If d = 0 Then Exit While
                            d -= 1
                        End If
                        If d = 0 AndAlso t(st).Is(",") Then Exit While
                        st -= 1
                    End While
                    Dim col = t(st + 1).Text
                    Dim pk = t.FindIndex(Function(x) x.Is("primary"))
                    Dim ok = pk < 0
                    If pk >= 0 AndAlso pk + 2 < t.Count AndAlso t(pk + 2).Is("(") Then
                        Dim pc = Close(t, pk + 2)
                        Dim cols = t.GetRange(pk + 3, pc - pk - 3).Where(Function(x) Not x.Is("asc", "desc")).ToList()
                        If cols.Count = 1 AndAlso cols(0).Text.Equals(col, StringComparison.OrdinalIgnoreCase) Then
                            Dim cs = If(t(pk - 2).Is("constraint"), pk - 2, pk)
                            t.RemoveRange(cs - 1, pc - cs + 2)
                            ok = True
                        End If
                    ElseIf pk > st AndAlso pk + 1 < t.Count AndAlso t(pk + 1).Is("key") AndAlso pk < t.FindIndex(st + 1, Function(x) x.Is(",")) Then
                        t.RemoveRange(pk, 2)
                        ok = True
                    End If
                    If ok Then
                        Dim typeEnd = st + 3
                        If typeEnd < t.Count AndAlso t(typeEnd).Is("(") Then typeEnd = Close(t, typeEnd) + 1
                        t.RemoveRange(st + 2, typeEnd - st - 2)
                        t.InsertRange(st + 2, {New Token("w"c, "INTEGER"), New Token("w"c, "PRIMARY"), New Token("w"c, "KEY"), New Token("w"c, "AUTOINCREMENT")})
                    End If
                End If
                Continue While
            End If
            ' A column's declared collation is dropped; text columns later get the TSQL collation,
            ' so a case-sensitive collation declared for SQL Server is not kept.
            If t(i).Is("collate") Then t.RemoveRange(i, 2) : Continue While
            If t(i).Is("rowguidcol", "sparse") Then t.RemoveAt(i) : Continue While
            If t(i).Is("not") AndAlso i + 2 < t.Count AndAlso t(i + 1).Is("for") AndAlso t(i + 2).Is("replication") Then t.RemoveRange(i, 3) : Continue While
            i += 1
        End While
        Dim typeAt As New List(Of Integer)
        Dim open = t.FindIndex(Function(x) x.Is("("))
        If t(0).Is("alter") Then
            Dim add = t.FindIndex(Function(x) x.Is("add"))
            If add >= 0 AndAlso add + 2 < t.Count Then typeAt.Add(add + 2 + If(t(add + 1).Is("column"), 1, 0))
        ElseIf open >= 0 Then
            Dim d = 0, start = open + 1
            For j = open To t.Count - 1
                If t(j).Is("(") Then d += 1
                If t(j).Is(")") Then d -= 1
                If (d = 1 AndAlso t(j).Is(",")) OrElse j = open Then
                    start = j + 1
                    If start + 1 < t.Count AndAlso Not t(start).Is("constraint", "primary", "unique", "foreign", "check", "index") Then typeAt.Add(start + 1)
                End If
                If d = 0 Then Exit For
            Next
        End If
        For Each ti In typeAt.OrderByDescending(Function(x) x)
            If ti >= t.Count Then Continue For
            Dim ct = ColType.FromName(t(ti).Text)
            t(ti) = New Token("w"c, t(ti).Text)
            Dim after = ti + 1
            If after < t.Count AndAlso t(after).Is("(") Then
                Dim c = Close(t, after)
                If t(after + 1).Is("max") Then t.RemoveRange(after, c - after + 1) Else after = c + 1
                If t(ti + 1).Is("(") Then after = Close(t, ti + 1) + 1 Else after = ti + 1
            End If
            If ct Is Nothing Then Continue For
            ' SQL Server keeps decimal values exact, but stored as REAL here they become binary
            ' floating point and can show rounding after arithmetic.
            If ct.Kind = "decimal" Then t.Insert(ti + 1, New Token("w"c, "real"))
            If ct.Kind = "nvarchar" Then t.Insert(after, New Token("w"c, "COLLATE TSQL"))
        Next
        Return t
    End Function
End Module

''' <summary>Column types known inside one statement: aliases of derived tables first, then the tables.</summary>
Public Class LocalSchema
    Implements ISchema
    Public ReadOnly Aliases As New Dictionary(Of String, ColType)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly inner As ISchema
    Public Sub New(inner As ISchema)
        Me.inner = inner
    End Sub
    Public Function ColumnType(name As String) As ColType Implements ISchema.ColumnType
        Dim c As ColType = Nothing
        Return If(Aliases.TryGetValue(name, c), c, inner.ColumnType(name))
    End Function
    Public Function VarType(name As String) As ColType Implements ISchema.VarType
        Return inner.VarType(name)
    End Function
    Public Function ColumnsOf(sqliteQuery As String) As List(Of String) Implements ISchema.ColumnsOf
        Return inner.ColumnsOf(sqliteQuery)
    End Function
End Class

''' <summary>An error that goes back to the client with a SQL Server number.</summary>
Public Class TSqlException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
