' Stand-in for the OleDb provider of the agent's FoxPro tables (Provider=VFPOLEDB.1): the statements.
' The FoxPro SQL the program sends, run on the .dbf tables: select (* or expressions, as names) from
' one table, where with = <> < > <= >=, and/or/not, in (subquery or list), order by ... [asc|desc];
' update table set field = expression, ... where ...; expressions with ? parameters (by position),
' strings, numbers, fields, + (strings joined as they stand, numbers added), substr() and strtran().
' Strings compare case-sensitively with trailing blanks ignored.

Namespace Global.System.Data.OleDb

    Friend Class FoxErgebnis
        Public Tabelle As DataTable
        Public Anzahl As Integer
    End Class

    ' One node of a parsed expression.
    Friend Class FoxAusdruck
        Public Art As String            ' feld, wert, param, funktion, op, in, liste, nicht
        Public Name As String           ' field or function name, operator
        Public Wert As Object           ' literal value or parameter number
        Public Teile As New List(Of FoxAusdruck)
        Public Unterabfrage As FoxAbfrage
    End Class

    ' One parsed statement.
    Friend Class FoxAbfrage
        Public Art As String            ' select, update
        Public Tabelle As String
        Public Stern As Boolean
        Public Spalten As New List(Of FoxAusdruck)
        Public Namen As New List(Of String)
        Public Wo As FoxAusdruck
        Public Sortierung As New List(Of FoxAusdruck)
        Public Absteigend As New List(Of Boolean)
        Public Setzen As New List(Of KeyValuePair(Of String, FoxAusdruck))
    End Class

    Friend Class FoxSql
        Private ReadOnly T As New List(Of String)
        Private I As Integer
        Private Parameterzahl As Integer

        Public Shared Function Ausfuehren(ByVal Ordner As String, ByVal Sql As String, ByVal Werte As List(Of Object)) As FoxErgebnis
            Dim p As New FoxSql(Sql)
            Dim q As FoxAbfrage = p.Anweisung()
            If p.I < p.T.Count Then Throw p.Fehler()
            If p.Parameterzahl > Werte.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim e As New FoxErgebnis
            If q.Art = "select" Then
                e.Tabelle = Abfragen(Ordner, q, Werte)
            Else
                e.Anzahl = Aendern(Ordner, q, Werte)
            End If
            Return e
        End Function

        ' ---- tokens ----

        Private Sub New(ByVal Sql As String)
            Dim k As Integer = 0
            Do While k < Sql.Length
                Dim c As Char = Sql(k)
                If Char.IsWhiteSpace(c) Then
                    k += 1
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim ende As Integer = Sql.IndexOf(c, k + 1)
                    If ende < 0 Then Throw New InvalidOperationException("Command contains unrecognized phrase/keyword.")
                    T.Add("'" & Sql.Substring(k + 1, ende - k - 1))
                    k = ende + 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim s As Integer = k
                    Do While k < Sql.Length AndAlso (Char.IsLetterOrDigit(Sql(k)) OrElse Sql(k) = "_"c)
                        k += 1
                    Loop
                    T.Add(Sql.Substring(s, k - s).ToLowerInvariant)
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso k + 1 < Sql.Length AndAlso Char.IsDigit(Sql(k + 1))) Then
                    Dim s As Integer = k
                    Do While k < Sql.Length AndAlso (Char.IsDigit(Sql(k)) OrElse Sql(k) = "."c)
                        k += 1
                    Loop
                    T.Add(Sql.Substring(s, k - s))
                ElseIf k + 1 < Sql.Length AndAlso {"<>", "!=", "<=", ">=", "=="}.Contains(Sql.Substring(k, 2)) Then
                    T.Add(Sql.Substring(k, 2))
                    k += 2
                Else
                    T.Add(c.ToString)
                    k += 1
                End If
            Loop
        End Sub

        Private Function Naechstes() As String
            Return If(I < T.Count, T(I), "")
        End Function

        Private Function Ist(ByVal s As String) As Boolean
            If Naechstes() = s Then
                I += 1
                Return True
            End If
            Return False
        End Function

        Private Sub Erwarte(ByVal s As String)
            If Not Ist(s) Then Throw Fehler()
        End Sub

        Private Function Fehler() As Exception
            Return New InvalidOperationException("Command contains unrecognized phrase/keyword near '" & Naechstes() & "'.")
        End Function

        Private Function Name() As String
            Dim s As String = Naechstes()
            If s = "" OrElse Not (Char.IsLetter(s(0)) OrElse s(0) = "_"c) Then Throw Fehler()
            I += 1
            Return s
        End Function

        ' ---- statements ----

        Private Function Anweisung() As FoxAbfrage
            If Ist("select") Then Return Auswahl()
            Dim q As New FoxAbfrage With {.Art = "update"}
            ' Any statement that does not start with select is parsed as an update. In this stub,
            ' insert and delete therefore fail with the unrecognized-phrase error, while Visual
            ' FoxPro SQL accepts both.
            Erwarte("update")
            q.Tabelle = Name()
            Erwarte("set")
            Do
                Dim feld As String = Name()
                Erwarte("=")
                q.Setzen.Add(New KeyValuePair(Of String, FoxAusdruck)(feld, Summe()))
            Loop While Ist(",")
            If Ist("where") Then q.Wo = Oder()
            Return q
        End Function

        Private Function Auswahl() As FoxAbfrage
            Dim q As New FoxAbfrage With {.Art = "select"}
            ' This stub does not parse distinct, top or group by. A leading distinct is read as a
            ' field name, so the parse fails at from. Visual FoxPro SQL supports all three.
            If Ist("*") Then
                q.Stern = True
            Else
                Do
                    Dim a As FoxAusdruck = Summe()
                    Dim n As String = If(a.Art = "feld", a.Name, "exp_" & (q.Spalten.Count + 1))
                    If Ist("as") Then n = Name()
                    q.Spalten.Add(a)
                    q.Namen.Add(n)
                Loop While Ist(",")
            End If
            Erwarte("from")
            ' Only one table name is taken. A second table after a comma, or a join, leaves tokens
            ' unread, and Ausfuehren throws. Visual FoxPro SQL can select from several tables.
            q.Tabelle = Name()
            If Ist("where") Then q.Wo = Oder()
            If Ist("order") Then
                Erwarte("by")
                Do
                    ' A column number such as order by 1 is parsed as a constant literal here.
                    ' Every row then gets the same key, and the rows keep their table order.
                    ' Visual FoxPro treats the number as the position of a selected column.
                    q.Sortierung.Add(Summe())
                    If Ist("desc") Then
                        q.Absteigend.Add(True)
                    Else
                        Ist("asc")
                        q.Absteigend.Add(False)
                    End If
                Loop While Ist(",")
            End If
            Return q
        End Function

        ' ---- expressions ----

        Private Shared Function Knoten(ByVal Art As String, ByVal Name As String, ParamArray Teile() As FoxAusdruck) As FoxAusdruck
            Dim a As New FoxAusdruck With {.Art = Art, .Name = Name}
            a.Teile.AddRange(Teile)
            Return a
        End Function

        Private Function Oder() As FoxAusdruck
            Dim a As FoxAusdruck = Und()
            Do While Ist("or")
                a = Knoten("op", "or", a, Und())
            Loop
            Return a
        End Function

        Private Function Und() As FoxAusdruck
            Dim a As FoxAusdruck = Nicht()
            Do While Ist("and")
                a = Knoten("op", "and", a, Nicht())
            Loop
            Return a
        End Function

        Private Function Nicht() As FoxAusdruck
            If Ist("not") Then Return Knoten("nicht", "not", Nicht())
            Return Vergleich()
        End Function

        Private Function Vergleich() As FoxAusdruck
            Dim a As FoxAusdruck = Summe()
            Dim op As String = Naechstes()
            ' Only these comparison operators and in are recognized. like, between and is null
            ' leave tokens unread, so the statement fails in this stub, though Visual FoxPro SQL
            ' supports them.
            If {"=", "==", "<>", "!=", "#", "<", ">", "<=", ">="}.Contains(op) Then
                I += 1
                Return Knoten("op", op, a, Summe())
            End If
            If Ist("in") Then
                Erwarte("(")
                Dim n As FoxAusdruck
                If Ist("select") Then
                    n = Knoten("in", "in", a)
                    n.Unterabfrage = Auswahl()
                Else
                    n = Knoten("liste", "in", a)
                    Do
                        n.Teile.Add(Summe())
                    Loop While Ist(",")
                End If
                Erwarte(")")
                Return n
            End If
            Return a
        End Function

        Private Function Summe() As FoxAusdruck
            Dim a As FoxAusdruck = Einzeln()
            Do While Ist("+")
                a = Knoten("op", "+", a, Einzeln())
            Loop
            Return a
        End Function

        Private Function Einzeln() As FoxAusdruck
            Dim s As String = Naechstes()
            If s = "" Then Throw Fehler()
            If Ist("?") Then
                Parameterzahl += 1
                Return New FoxAusdruck With {.Art = "param", .Wert = Parameterzahl - 1}
            End If
            If Ist("(") Then
                Dim a As FoxAusdruck = Oder()
                Erwarte(")")
                Return a
            End If
            If s(0) = "'"c Then
                I += 1
                Return New FoxAusdruck With {.Art = "wert", .Wert = s.Substring(1)}
            End If
            If Char.IsDigit(s(0)) OrElse s(0) = "."c Then
                I += 1
                Return New FoxAusdruck With {.Art = "wert", .Wert = Decimal.Parse(s, Globalization.CultureInfo.InvariantCulture)}
            End If
            Dim n As String = Name()
            If Ist("(") Then
                Dim f As FoxAusdruck = Knoten("funktion", n)
                If Not Ist(")") Then
                    Do
                        f.Teile.Add(Summe())
                    Loop While Ist(",")
                    Erwarte(")")
                End If
                Return f
            End If
            ' alias.field: the statements name one table, the alias is dropped
            If Ist(".") Then n = Name()
            Return New FoxAusdruck With {.Art = "feld", .Name = n}
        End Function

        ' ---- running ----

        Private Shared Function Abfragen(ByVal Ordner As String, ByVal q As FoxAbfrage, ByVal Werte As List(Of Object)) As DataTable
            Dim tab As DbfTabelle = DbfTabelle.Oeffnen(Ordner, q.Tabelle)
            Dim treffer As New List(Of Object())
            For Each z As Object() In tab.Zeilen
                If q.Wo Is Nothing OrElse Wahr(Auswerten(q.Wo, tab, z, Werte, Ordner)) Then treffer.Add(z)
            Next
            If q.Sortierung.Count > 0 Then
                Dim schluessel As List(Of Object()) = treffer.Select(Function(z) q.Sortierung.Select(Function(a) Auswerten(a, tab, z, Werte, Ordner)).ToArray).ToList
                Dim folge As List(Of Integer) = Enumerable.Range(0, treffer.Count).ToList
                folge.Sort(Function(x, y)
                               For k As Integer = 0 To q.Sortierung.Count - 1
                                   Dim c As Integer = Vergleichen(schluessel(x)(k), schluessel(y)(k))
                                   If c <> 0 Then Return If(q.Absteigend(k), -c, c)
                               Next
                               Return x.CompareTo(y)
                           End Function)
                Dim sortiert As List(Of Object()) = folge.Select(Function(n) treffer(n)).ToList
                treffer = sortiert
            End If

            Dim ergebnis As New DataTable(q.Tabelle)
            If q.Stern Then
                For Each f As DbfFeld In tab.Felder
                    ergebnis.Columns.Add(f.Name, f.Datentyp)
                Next
                For Each z As Object() In treffer
                    ergebnis.Rows.Add(z)
                Next
            Else
                Dim zeilen As New List(Of Object())
                For Each z As Object() In treffer
                    zeilen.Add(q.Spalten.Select(Function(a) Auswerten(a, tab, z, Werte, Ordner)).ToArray)
                Next
                For k As Integer = 0 To q.Spalten.Count - 1
                    Dim typ As Type = GetType(String)
                    Dim nr As Integer = If(q.Spalten(k).Art = "feld", tab.Feldnummer(q.Spalten(k).Name), -1)
                    If nr >= 0 Then
                        typ = tab.Felder(nr).Datentyp
                    ElseIf zeilen.Count > 0 AndAlso zeilen(0)(k) IsNot Nothing Then
                        typ = zeilen(0)(k).GetType
                    End If
                    ergebnis.Columns.Add(q.Namen(k), typ)
                Next
                For Each z As Object() In zeilen
                    ergebnis.Rows.Add(z)
                Next
            End If
            Return ergebnis
        End Function

        Private Shared Function Aendern(ByVal Ordner As String, ByVal q As FoxAbfrage, ByVal Werte As List(Of Object)) As Integer
            Dim tab As DbfTabelle = DbfTabelle.Oeffnen(Ordner, q.Tabelle)
            Dim nummern As New List(Of Integer)
            For Each s As KeyValuePair(Of String, FoxAusdruck) In q.Setzen
                Dim nr As Integer = tab.Feldnummer(s.Key)
                If nr < 0 Then Throw New InvalidOperationException("Variable '" & s.Key.ToUpper & "' is not found.")
                nummern.Add(nr)
            Next
            Dim anzahl As Integer = 0
            For z As Integer = 0 To tab.Zeilen.Count - 1
                Dim zeile As Object() = tab.Zeilen(z)
                If q.Wo Is Nothing OrElse Wahr(Auswerten(q.Wo, tab, zeile, Werte, Ordner)) Then
                    Dim neu As New Dictionary(Of Integer, Object)
                    For k As Integer = 0 To q.Setzen.Count - 1
                        neu(nummern(k)) = Auswerten(q.Setzen(k).Value, tab, zeile, Werte, Ordner)
                    Next
                    tab.Schreiben(z, neu)
                    anzahl += 1
                End If
            Next
            Return anzahl
        End Function

        Private Shared Function Wahr(ByVal v As Object) As Boolean
            Return TypeOf v Is Boolean AndAlso CBool(v)
        End Function

        Private Shared Function Auswerten(ByVal a As FoxAusdruck, ByVal tab As DbfTabelle, ByVal z As Object(), ByVal Werte As List(Of Object), ByVal Ordner As String) As Object
            Select Case a.Art
                Case "wert"
                    Return a.Wert
                Case "param"
                    Return Werte(CInt(a.Wert))
                Case "feld"
                    Dim nr As Integer = tab.Feldnummer(a.Name)
                    If nr < 0 Then Throw New InvalidOperationException("SQL: Column '" & a.Name.ToUpper & "' is not found.")
                    Return z(nr)
                Case "nicht"
                    Return Not Wahr(Auswerten(a.Teile(0), tab, z, Werte, Ordner))
                Case "in"
                    Dim links As Object = Auswerten(a.Teile(0), tab, z, Werte, Ordner)
                    ' the subquery names no field of the outer table, so it is run once per statement
                    If a.Wert Is Nothing Then
                        Dim t As DataTable = Abfragen(Ordner, a.Unterabfrage, Werte)
                        a.Wert = t.Rows.Cast(Of DataRow).Select(Function(zeile) zeile(0)).ToList
                    End If
                    Return DirectCast(a.Wert, List(Of Object)).Any(Function(v) Vergleichen(links, v) = 0)
                Case "liste"
                    Dim links As Object = Auswerten(a.Teile(0), tab, z, Werte, Ordner)
                    Return a.Teile.Skip(1).Any(Function(t) Vergleichen(links, Auswerten(t, tab, z, Werte, Ordner)) = 0)
                Case "funktion"
                    Dim args As List(Of Object) = a.Teile.Select(Function(t) Auswerten(t, tab, z, Werte, Ordner)).ToList
                    Return Funktion(a.Name, args)
            End Select
            ' operators
            If a.Name = "and" Then Return Wahr(Auswerten(a.Teile(0), tab, z, Werte, Ordner)) AndAlso Wahr(Auswerten(a.Teile(1), tab, z, Werte, Ordner))
            If a.Name = "or" Then Return Wahr(Auswerten(a.Teile(0), tab, z, Werte, Ordner)) OrElse Wahr(Auswerten(a.Teile(1), tab, z, Werte, Ordner))
            Dim l As Object = Auswerten(a.Teile(0), tab, z, Werte, Ordner)
            Dim r As Object = Auswerten(a.Teile(1), tab, z, Werte, Ordner)
            Select Case a.Name
                Case "+"
                    If TypeOf l Is String AndAlso TypeOf r Is String Then Return CStr(l) & CStr(r)
                    If IstZahl(l) AndAlso IstZahl(r) Then Return Convert.ToDecimal(l) + Convert.ToDecimal(r)
                    Throw New InvalidOperationException("Operator/operand type mismatch.")
                Case "=", "==" : Return Vergleichen(l, r) = 0
                Case "<>", "!=", "#" : Return Vergleichen(l, r) <> 0
                Case "<" : Return Vergleichen(l, r) < 0
                Case ">" : Return Vergleichen(l, r) > 0
                Case "<=" : Return Vergleichen(l, r) <= 0
                Case ">=" : Return Vergleichen(l, r) >= 0
            End Select
            Throw New InvalidOperationException("Command contains unrecognized phrase/keyword.")
        End Function

        Private Shared Function Funktion(ByVal Name As String, ByVal a As List(Of Object)) As Object
            Select Case Name
                Case "substr"
                    Dim s As String = CStr(a(0))
                    Dim von As Integer = Math.Max(CInt(a(1)) - 1, 0)
                    If von >= s.Length Then Return ""
                    Dim n As Integer = If(a.Count > 2, Math.Min(CInt(a(2)), s.Length - von), s.Length - von)
                    Return s.Substring(von, Math.Max(n, 0))
                Case "strtran"
                    Dim s As String = CStr(a(0))
                    If CStr(a(1)) = "" Then Return s
                    Return s.Replace(CStr(a(1)), If(a.Count > 2, CStr(a(2)), ""))
            End Select
            ' substr and strtran are the only functions known to this stub, and any other name
            ' throws. Visual FoxPro SQL also accepts its other built-in functions, such as upper
            ' or alltrim.
            Throw New InvalidOperationException("Function name is missing ).")
        End Function

        Private Shared Function IstZahl(ByVal v As Object) As Boolean
            Return TypeOf v Is Decimal OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Single
        End Function

        Private Shared Function Vergleichen(ByVal l As Object, ByVal r As Object) As Integer
            If l Is Nothing OrElse r Is Nothing Then
                If l Is Nothing AndAlso r Is Nothing Then Return 0
                Return If(l Is Nothing, -1, 1)
            End If
            If TypeOf l Is String AndAlso TypeOf r Is String Then Return String.CompareOrdinal(CStr(l).TrimEnd(" "c), CStr(r).TrimEnd(" "c))
            If IstZahl(l) AndAlso IstZahl(r) Then Return Convert.ToDecimal(l).CompareTo(Convert.ToDecimal(r))
            If TypeOf l Is Date AndAlso TypeOf r Is Date Then Return CDate(l).CompareTo(CDate(r))
            If TypeOf l Is Boolean AndAlso TypeOf r Is Boolean Then Return CBool(l).CompareTo(CBool(r))
            Throw New InvalidOperationException("Operator/operand type mismatch.")
        End Function
    End Class

End Namespace
