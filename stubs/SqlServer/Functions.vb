' Stand-in for SQL Server: value conversions and the T-SQL functions and collation that SQLite lacks.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Module Values
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-M-d", "yyyyMMdd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "dd.MM.yyyy", "MM/dd/yyyy"}

    ''' <summary>How dates are kept in SQLite: text that sorts and compares like the date.</summary>
    Public Function DateText(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Public Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Function ToNumber(v As Object) As Decimal
        If TypeOf v Is String Then
            Dim s = DirectCast(v, String).Trim()
            If s = "" Then Return 0
            Dim d As Double
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return CDec(d)
            Throw New TSqlException(245, "Conversion failed when converting the varchar value '" & s & "' to data type int.")
        End If
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        If TypeOf v Is Double Then Return CDec(CDbl(v))
        Return Convert.ToDecimal(v, Inv)
    End Function

    Public Function ToDouble(v As Object) As Double
        If TypeOf v Is Double Then Return CDbl(v)
        Return CDbl(ToNumber(v))
    End Function

    Public Function ToDate(v As Object) As Date
        If TypeOf v Is Date Then Return CDate(v)
        If TypeOf v Is String Then
            Dim s = DirectCast(v, String).Trim()
            Dim d As Date
            If Date.TryParseExact(s, DateFormats, Inv, DateTimeStyles.None, d) OrElse Date.TryParse(s, Inv, DateTimeStyles.None, d) Then Return d
            Throw New TSqlException(241, "Conversion failed when converting date and/or time from character string.")
        End If
        ' numbers count days from 1900-01-01, as in SQL Server
        Return New Date(1900, 1, 1).AddDays(ToDouble(v))
    End Function

    Public Function ToText(v As Object) As String
        If IsNull(v) Then Return Nothing
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.############", Inv)
        If TypeOf v Is Date Then Return DateText(CDate(v))
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>A .NET value as SQLite should store it (dates as text, decimals as REAL, booleans as 0/1).</summary>
    Public Function ToSqlite(v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        If TypeOf v Is Date Then Return DateText(CDate(v))
        If TypeOf v Is Decimal Then Return CDbl(CDec(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        Return v
    End Function

    ''' <summary>Converts a value to a declared T-SQL type (DECLARE, SET, convert, procedure parameters).</summary>
    Public Function Coerce(v As Object, typeName As String, Optional style As Integer = 0) As Object
        If IsNull(v) Then Return DBNull.Value
        Dim ct = ColType.FromName(typeName)
        If ct Is Nothing Then Return v
        Dim n = typeName.ToLowerInvariant()
        Select Case ct.Kind
            Case "int", "bigint", "smallint", "tinyint", "bit"
                If TypeOf v Is String AndAlso ct.Kind <> "bit" Then
                    Dim s = DirectCast(v, String).Trim(), l As Long
                    If Not Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Throw New TSqlException(245, "Conversion failed when converting the varchar value '" & s & "' to data type " & ct.Kind & ".")
                    Return l
                End If
                Return CLng(Math.Truncate(ToNumber(v)))
            Case "decimal"
                Return CDbl(Math.Round(ToNumber(v), ct.Scale, MidpointRounding.AwayFromZero))
            Case "float", "real" : Return ToDouble(v)
            Case "datetime"
                Dim d = ToDate(v)
                If n.StartsWith("date") AndAlso Not n.StartsWith("datetime") Then d = d.Date
                If n.StartsWith("smalldatetime") Then d = New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0)
                Return DateText(d)
            Case "nvarchar"
                Dim s As String
                If TypeOf v Is String AndAlso style <> 0 AndAlso Regex.IsMatch(DirectCast(v, String), "^\d{4}-\d\d-\d\d \d\d:") Then v = ToDate(v)
                If TypeOf v Is Date OrElse (TypeOf v Is String AndAlso style <> 0) Then
                    Dim d = ToDate(v)
                    Select Case style
                        Case 104 : s = d.ToString("dd.MM.yyyy", Inv)
                        Case 103 : s = d.ToString("dd/MM/yyyy", Inv)
                        Case 101 : s = d.ToString("MM/dd/yyyy", Inv)
                        Case 112 : s = d.ToString("yyyyMMdd", Inv)
                        Case 120, 20 : s = d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                        Case 121, 21 : s = DateText(d)
                        Case 108 : s = d.ToString("HH:mm:ss", Inv)
                        Case Else : s = d.ToString("MMM dd yyyy h:mmtt", Inv)
                    End Select
                Else
                    s = ToText(v)
                End If
                Dim m = Regex.Match(n, "\((\d+)\)")
                Dim len = If(m.Success, CInt(m.Groups(1).Value), If(n.StartsWith("char") OrElse n.StartsWith("nchar") OrElse n.StartsWith("varchar") OrElse n.StartsWith("nvarchar"), 30, Integer.MaxValue))
                If s.Length > len Then s = s.Substring(0, len)
                If (n.StartsWith("char") OrElse n.StartsWith("nchar")) AndAlso s.Length < len Then s = s.PadRight(len)
                Return s
        End Select
        Return v
    End Function
End Module

Public Module SqlFunctions
    Private ReadOnly LikeCache As New Concurrent.ConcurrentDictionary(Of String, Regex)

    ''' <summary>Case- and trailing-blank-insensitive comparison (SQL Server's *_CI_AS with char padding).</summary>
    Public Function Compare(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), CultureInfo.InvariantCulture, CompareOptions.IgnoreCase Or CompareOptions.IgnoreKanaType Or CompareOptions.IgnoreWidth)
    End Function

    Private Function Part(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "yy", "yyyy", "year" : Return "year"
            Case "qq", "q", "quarter" : Return "quarter"
            Case "mm", "m", "month" : Return "month"
            Case "dd", "d", "day", "dy", "y", "dayofyear" : Return If(p.StartsWith("d") AndAlso p.Length <= 3 AndAlso p <> "dy", "day", If(p = "day", "day", "dayofyear"))
            Case "wk", "ww", "week" : Return "week"
            Case "dw", "weekday" : Return "weekday"
            Case "hh", "hour" : Return "hour"
            Case "mi", "n", "minute" : Return "minute"
            Case "ss", "s", "second" : Return "second"
            Case "ms", "millisecond" : Return "millisecond"
        End Select
        Return p.ToLowerInvariant()
    End Function

    Private Function DateAdd(p As String, n As Double, d As Date) As Date
        Select Case Part(p)
            Case "year" : Return d.AddYears(CInt(n))
            Case "quarter" : Return d.AddMonths(CInt(n) * 3)
            Case "month" : Return d.AddMonths(CInt(n))
            Case "week" : Return d.AddDays(7 * n)
            Case "hour" : Return d.AddHours(n)
            Case "minute" : Return d.AddMinutes(n)
            Case "second" : Return d.AddSeconds(n)
            Case "millisecond" : Return d.AddMilliseconds(n)
            Case Else : Return d.AddDays(n)
        End Select
    End Function

    Private Function DateDiff(p As String, a As Date, b As Date) As Long
        Select Case Part(p)
            Case "year" : Return b.Year - a.Year
            Case "quarter" : Return (b.Year - a.Year) * 4 + (b.Month - 1) \ 3 - (a.Month - 1) \ 3
            Case "month" : Return (b.Year - a.Year) * 12 + b.Month - a.Month
            Case "week" : Return CLng(Math.Floor((b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng(Math.Floor((b - a).TotalHours - (b.Minute - a.Minute) / 60.0 - (b.Second - a.Second) / 3600.0 + 0.0000001))
            Case "minute" : Return CLng((New Date(b.Year, b.Month, b.Day, b.Hour, b.Minute, 0) - New Date(a.Year, a.Month, a.Day, a.Hour, a.Minute, 0)).TotalMinutes)
            Case "second" : Return CLng(Math.Floor((b - a).TotalSeconds))
            Case "millisecond" : Return CLng((b - a).TotalMilliseconds)
            Case Else : Return (b.Date - a.Date).Days
        End Select
    End Function

    Private Function DatePart(p As String, d As Date) As Long
        Select Case Part(p)
            Case "year" : Return d.Year
            Case "quarter" : Return (d.Month - 1) \ 3 + 1
            Case "month" : Return d.Month
            Case "dayofyear" : Return d.DayOfYear
            Case "week" : Return CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday)
            Case "weekday" : Return CInt(d.DayOfWeek) + 1
            Case "hour" : Return d.Hour
            Case "minute" : Return d.Minute
            Case "second" : Return d.Second
            Case "millisecond" : Return d.Millisecond
            Case Else : Return d.Day
        End Select
    End Function

    ''' <summary>str(number, length = 10, decimals = 0): right-aligned, '*' when it does not fit.</summary>
    Public Function Str(v As Object, len As Integer, dec As Integer) As String
        If IsNull(v) Then Return Nothing
        Dim d = Math.Round(ToNumber(v), Math.Min(dec, 16), MidpointRounding.AwayFromZero)
        Dim s = d.ToString("F" & Math.Min(dec, 16), CultureInfo.InvariantCulture)
        If s.Length > len Then
            Dim i = Math.Round(d, 0, MidpointRounding.AwayFromZero).ToString("F0", CultureInfo.InvariantCulture)
            If i.Length > len Then Return New String("*"c, len)
            s = d.ToString("F" & Math.Max(0, len - i.Length - 1), CultureInfo.InvariantCulture)
            If s.Length > len Then s = i
        End If
        Return s.PadLeft(len)
    End Function

    ''' <summary>T-SQL LIKE: % _ [abc] [^a-z], case-insensitive.</summary>
    Public Function [Like](pattern As String, value As String, esc As String) As Boolean
        Dim re = LikeCache.GetOrAdd(pattern & ChrW(0) & esc, Function(k)
                                                                  Dim sb As New StringBuilder("^")
                                                                  Dim i = 0
                                                                  While i < pattern.Length
                                                                      Dim c = pattern(i)
                                                                      If esc IsNot Nothing AndAlso esc.Length > 0 AndAlso c = esc(0) AndAlso i + 1 < pattern.Length Then
                                                                          sb.Append(Regex.Escape(pattern(i + 1).ToString())) : i += 2 : Continue While
                                                                      End If
                                                                      If c = "%"c Then
                                                                          sb.Append(".*")
                                                                      ElseIf c = "_"c Then
                                                                          sb.Append(".")
                                                                      ElseIf c = "["c AndAlso pattern.IndexOf("]"c, i + 1) > i Then
                                                                          Dim e = pattern.IndexOf("]"c, i + 1)
                                                                          Dim body = pattern.Substring(i + 1, e - i - 1)
                                                                          sb.Append("[").Append(If(body.StartsWith("^"), "^" & body.Substring(1).Replace("\", "\\"), body.Replace("\", "\\"))).Append("]")
                                                                          i = e
                                                                      Else
                                                                          sb.Append(Regex.Escape(c.ToString()))
                                                                      End If
                                                                      i += 1
                                                                  End While
                                                                  Return New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                                                              End Function)
        Return re.IsMatch(value)
    End Function

    Private Function N(v As Object) As Object
        Return If(v Is Nothing, DBNull.Value, v)
    End Function

    ''' <summary>Registers the collation TSQL and the functions on one SQLite connection.</summary>
    Public Sub Register(c As SqliteConnection, session As Session)
        c.CreateCollation("TSQL", Function(a As String, b As String) Compare(a, b))
        c.CreateFunction("tsql_now", Function() DateText(Date.Now))
        c.CreateFunction("tsql_rowcount", Function() session.LastRowCount)
        c.CreateFunction("str", Function(args As Object()) As Object
                                    If args.Length = 0 Then Return DBNull.Value
                                    Return N(Str(args(0), If(args.Length > 1 AndAlso Not IsNull(args(1)), CInt(ToNumber(args(1))), 10), If(args.Length > 2 AndAlso Not IsNull(args(2)), CInt(ToNumber(args(2))), 0)))
                                End Function)
        c.CreateFunction("like", Function(p As Object, v As Object) As Object
                                     If IsNull(p) OrElse IsNull(v) Then Return DBNull.Value
                                     Return If([Like](ToText(p), ToText(v), Nothing), 1L, 0L)
                                 End Function)
        c.CreateFunction("like", Function(p As Object, v As Object, e As Object) As Object
                                     If IsNull(p) OrElse IsNull(v) Then Return DBNull.Value
                                     Return If([Like](ToText(p), ToText(v), ToText(e)), 1L, 0L)
                                 End Function)
        For Each p In {"year", "month", "day"}
            Dim part = p
            c.CreateFunction(part, Function(v As Object) As Object
                                       If IsNull(v) Then Return DBNull.Value
                                       Return DatePart(part, ToDate(v))
                                   End Function)
        Next
        c.CreateFunction("datepart", Function(p As Object, v As Object) As Object
                                         If IsNull(v) Then Return DBNull.Value
                                         Return DatePart(ToText(p), ToDate(v))
                                     End Function)
        c.CreateFunction("datename", Function(p As Object, v As Object) As Object
                                         If IsNull(v) Then Return DBNull.Value
                                         Dim d = ToDate(v)
                                         Select Case Part(ToText(p))
                                             Case "month" : Return d.ToString("MMMM", CultureInfo.InvariantCulture)
                                             Case "weekday" : Return d.DayOfWeek.ToString()
                                             Case Else : Return DatePart(ToText(p), d).ToString()
                                         End Select
                                     End Function)
        c.CreateFunction("dateadd", Function(p As Object, n As Object, v As Object) As Object
                                        If IsNull(v) OrElse IsNull(n) Then Return DBNull.Value
                                        Return DateText(DateAdd(ToText(p), ToDouble(n), ToDate(v)))
                                    End Function)
        c.CreateFunction("datediff", Function(p As Object, a As Object, b As Object) As Object
                                         If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
                                         Return DateDiff(ToText(p), ToDate(a), ToDate(b))
                                     End Function)
        c.CreateFunction("tsql_convert", Function(args As Object()) As Object
                                             Return Coerce(args(1), ToText(args(0)), If(args.Length > 2 AndAlso Not IsNull(args(2)), CInt(ToNumber(args(2))), 0))
                                         End Function)
        c.CreateFunction("left", Function(s As Object, n As Object) As Object
                                     If IsNull(s) OrElse IsNull(n) Then Return DBNull.Value
                                     Dim t = ToText(s)
                                     Return t.Substring(0, Math.Max(0, Math.Min(t.Length, CInt(ToNumber(n)))))
                                 End Function)
        c.CreateFunction("right", Function(s As Object, n As Object) As Object
                                      If IsNull(s) OrElse IsNull(n) Then Return DBNull.Value
                                      Dim t = ToText(s)
                                      Dim k = Math.Max(0, Math.Min(t.Length, CInt(ToNumber(n))))
                                      Return t.Substring(t.Length - k)
                                  End Function)
        ' text of a number as SQL Server writes it (1000001, not 1000001.0); upper/lower beyond ASCII
        c.CreateFunction("rtrim", Function(s As Object) As Object
                                      If IsNull(s) Then Return DBNull.Value
                                      Return ToText(s).TrimEnd(" "c)
                                  End Function)
        c.CreateFunction("ltrim", Function(s As Object) As Object
                                      If IsNull(s) Then Return DBNull.Value
                                      Return ToText(s).TrimStart(" "c)
                                  End Function)
        c.CreateFunction("upper", Function(s As Object) As Object
                                      If IsNull(s) Then Return DBNull.Value
                                      Return ToText(s).ToUpperInvariant()
                                  End Function)
        c.CreateFunction("lower", Function(s As Object) As Object
                                      If IsNull(s) Then Return DBNull.Value
                                      Return ToText(s).ToLowerInvariant()
                                  End Function)
        c.CreateFunction("len", Function(s As Object) As Object
                                    If IsNull(s) Then Return DBNull.Value
                                    Return CLng(ToText(s).TrimEnd(" "c).Length)
                                End Function)
        c.CreateFunction("charindex", Function(args As Object()) As Object
                                          If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
                                          Dim start = If(args.Length > 2 AndAlso Not IsNull(args(2)), Math.Max(1, CInt(ToNumber(args(2)))), 1)
                                          Dim hay = ToText(args(1))
                                          If start > hay.Length Then Return 0L
                                          Return CLng(hay.IndexOf(ToText(args(0)), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
                                      End Function)
        c.CreateFunction("space", Function(n As Object) As Object
                                      If IsNull(n) Then Return DBNull.Value
                                      Return New String(" "c, Math.Max(0, CInt(ToNumber(n))))
                                  End Function)
        c.CreateFunction("replicate", Function(s As Object, n As Object) As Object
                                          If IsNull(s) OrElse IsNull(n) Then Return DBNull.Value
                                          Return String.Concat(Enumerable.Repeat(ToText(s), Math.Max(0, CInt(ToNumber(n)))))
                                      End Function)
        c.CreateFunction("ceiling", Function(v As Object) As Object
                                        If IsNull(v) Then Return DBNull.Value
                                        Return Math.Ceiling(ToDouble(v))
                                    End Function)
        c.CreateFunction("floor", Function(v As Object) As Object
                                      If IsNull(v) Then Return DBNull.Value
                                      Return Math.Floor(ToDouble(v))
                                  End Function)
        c.CreateFunction("concat", Function(args As Object()) As Object
                                       Return String.Concat(args.Select(Function(a) If(ToText(a), "")))
                                   End Function)
        c.CreateFunction("newid", Function() Guid.NewGuid().ToString().ToUpperInvariant())
        c.CreateFunction("db_name", Function() session.Database)
        c.CreateFunction("object_id", Function(name As Object) As Object
                                          Dim nm = ToText(name)
                                          If nm Is Nothing Then Return DBNull.Value
                                          nm = nm.Split("."c).Last().Trim("["c, "]"c)
                                          Using cmd = c.CreateCommand()
                                              cmd.CommandText = "SELECT rowid FROM sqlite_master WHERE name = $n COLLATE NOCASE"
                                              cmd.Parameters.AddWithValue("$n", nm)
                                              Dim r = cmd.ExecuteScalar()
                                              If r Is Nothing AndAlso session.ProcedureExists(nm) Then Return 999999L
                                              Return If(r, DBNull.Value)
                                          End Using
                                      End Function)
    End Sub
End Module
