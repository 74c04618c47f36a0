' Stand-in for the OleDb provider of the agent's FoxPro tables (Provider=VFPOLEDB.1): one free .dbf
' table (dBase/FoxPro file format, memo text in the .fpt beside it). The table is read whole; a
' changed record is written back in place. Text is passed through as ANSI bytes (code page 1252),
' the caller converts the DOS text itself. An empty date reads as 30.12.1899, as the provider gives it.

Namespace Global.System.Data.OleDb

    Friend Class DbfFeld
        Public Name As String
        Public Typ As Char
        Public Versatz As Integer
        Public Laenge As Integer
        Public Dezimalen As Integer

        Public Function Datentyp() As Type
            Select Case Typ
                Case "D"c : Return GetType(Date)
                Case "N"c, "F"c : Return GetType(Decimal)
                Case "L"c : Return GetType(Boolean)
                Case "I"c : Return GetType(Integer)
                ' Field types not listed here, such as Currency (Y), DateTime (T) and Double (B),
                ' become String columns in this stub, and Wert returns their raw record bytes as
                ' ANSI text. The Visual FoxPro OLE DB provider returns these as decimal, date-time
                ' and double values.
                Case Else : Return GetType(String)
            End Select
        End Function
    End Class

    Friend Class DbfTabelle
        Private Shared ReadOnly Ansi As Text.Encoding = Text.Encoding.GetEncoding(1252)
        Public Shared ReadOnly LeeresDatum As New Date(1899, 12, 30)

        Public ReadOnly Datei As String
        Public ReadOnly Felder As New List(Of DbfFeld)
        ''' <summary>The records that are not marked deleted, and their record numbers in the file.</summary>
        Public ReadOnly Zeilen As New List(Of Object())
        Private ReadOnly Satznummern As New List(Of Integer)
        Private ReadOnly Kopflaenge As Integer
        Private ReadOnly Satzlaenge As Integer
        Private MemoDatei As String
        Private Memo() As Byte

        ''' <summary>Opens the table Name (.dbf) of the folder, the file name in any case.</summary>
        Public Shared Function Oeffnen(ByVal Ordner As String, ByVal Name As String) As DbfTabelle
            Dim datei As String = Suchen(Ordner, Name & ".dbf")
            If datei Is Nothing Then Throw New IO.FileNotFoundException("File '" & Name.ToLower & ".dbf' does not exist.")
            Return New DbfTabelle(datei)
        End Function

        Private Shared Function Suchen(ByVal Ordner As String, ByVal Name As String) As String
            Dim pfad As String = IO.Path.Combine(Ordner, Name)
            If IO.File.Exists(pfad) Then Return pfad
            For Each f As String In IO.Directory.GetFiles(Ordner)
                If String.Equals(IO.Path.GetFileName(f), Name, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return Nothing
        End Function

        Private Shared Function Lesen(ByVal Datei As String) As Byte()
            Using fs As New IO.FileStream(Datei, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Dim b(CInt(fs.Length) - 1) As Byte
                Dim n As Integer = 0
                Do While n < b.Length
                    Dim r As Integer = fs.Read(b, n, b.Length - n)
                    If r = 0 Then Exit Do
                    n += r
                Loop
                Return b
            End Using
        End Function

        Private Sub New(ByVal Datei As String)
            Me.Datei = Datei
            Dim b() As Byte = Lesen(Datei)
            Dim anzahl As Integer = BitConverter.ToInt32(b, 4)
            Kopflaenge = BitConverter.ToUInt16(b, 8)
            Satzlaenge = BitConverter.ToUInt16(b, 10)
            Dim pos As Integer = 32
            Dim versatz As Integer = 1
            Do While pos + 32 <= Kopflaenge AndAlso b(pos) <> &HD
                Dim f As New DbfFeld
                f.Name = Ansi.GetString(b, pos, 11).Split(ChrW(0))(0).Trim.ToLowerInvariant
                f.Typ = Char.ToUpperInvariant(ChrW(b(pos + 11)))
                f.Versatz = versatz
                f.Laenge = b(pos + 16)
                f.Dezimalen = b(pos + 17)
                versatz += f.Laenge
                ' The hidden null flags of Visual FoxPro take room in the record but are no column.
                If f.Typ <> "0"c Then Felder.Add(f)
                pos += 32
            Loop
            For i As Integer = 0 To anzahl - 1
                Dim start As Integer = Kopflaenge + i * Satzlaenge
                If start + Satzlaenge > b.Length Then Exit For
                If b(start) = AscW("*"c) Then Continue For
                Dim werte(Felder.Count - 1) As Object
                For j As Integer = 0 To Felder.Count - 1
                    werte(j) = Wert(b, start + Felder(j).Versatz, Felder(j))
                Next
                Zeilen.Add(werte)
                Satznummern.Add(i)
            Next
        End Sub

        Public Function Feldnummer(ByVal Name As String) As Integer
            Return Felder.FindIndex(Function(f) f.Name = Name.ToLowerInvariant)
        End Function

        Private Function Wert(ByVal b() As Byte, ByVal p As Integer, ByVal f As DbfFeld) As Object
            Select Case f.Typ
                Case "C"c
                    Return Ansi.GetString(b, p, f.Laenge)
                Case "D"c
                    Dim d As Date
                    If Date.TryParseExact(Ansi.GetString(b, p, 8), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                    Return LeeresDatum
                Case "N"c, "F"c
                    Dim d As Decimal
                    Decimal.TryParse(Ansi.GetString(b, p, f.Laenge).Trim, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d)
                    Return d
                Case "L"c
                    Return "TtYy".IndexOf(ChrW(b(p))) >= 0
                Case "I"c
                    Return BitConverter.ToInt32(b, p)
                Case "M"c
                    Return MemoText(Memoblock(b, p, f))
                Case Else
                    Return Ansi.GetString(b, p, f.Laenge)
            End Select
        End Function

        ' The memo pointer is a block number: ten digits in FoxPro 2 and dBase, four bytes in Visual FoxPro.
        Private Shared Function Memoblock(ByVal b() As Byte, ByVal p As Integer, ByVal f As DbfFeld) As Integer
            If f.Laenge = 4 Then Return BitConverter.ToInt32(b, p)
            Dim n As Integer
            Integer.TryParse(Ansi.GetString(b, p, f.Laenge).Trim, n)
            Return n
        End Function

        Private Shared Function Gross(ByVal b() As Byte, ByVal p As Integer, ByVal n As Integer) As Integer
            Dim w As Integer = 0
            For i As Integer = 0 To n - 1
                w = (w << 8) Or b(p + i)
            Next
            Return w
        End Function

        Private Shared Function Gross(ByVal w As Integer) As Byte()
            Return {CByte((w >> 24) And 255), CByte((w >> 16) And 255), CByte((w >> 8) And 255), CByte(w And 255)}
        End Function

        ' A memo block of the .fpt: type and length (big-endian), then the text.
        Private Function MemoText(ByVal Block As Integer) As String
            If Block <= 0 Then Return ""
            If Memo Is Nothing Then
                MemoDatei = Suchen(IO.Path.GetDirectoryName(Datei), IO.Path.GetFileNameWithoutExtension(Datei) & ".fpt")
                If MemoDatei Is Nothing Then Return ""
                Memo = Lesen(MemoDatei)
            End If
            Dim start As Integer = Block * Gross(Memo, 6, 2)
            If start + 8 > Memo.Length Then Return ""
            Dim laenge As Integer = Math.Min(Gross(Memo, start + 4, 4), Memo.Length - start - 8)
            Return Ansi.GetString(Memo, start + 8, laenge)
        End Function

        ' Appends a text block to the .fpt and gives its block number.
        Private Function MemoAnhaengen(ByVal Text As String) As Integer
            If Text = "" Then Return 0
            If MemoDatei Is Nothing Then
                MemoDatei = Suchen(IO.Path.GetDirectoryName(Datei), IO.Path.GetFileNameWithoutExtension(Datei) & ".fpt")
                If MemoDatei Is Nothing Then Throw New IO.FileNotFoundException("Memo file is missing or invalid: " & Datei)
            End If
            Dim daten() As Byte = Ansi.GetBytes(Text)
            Dim block As Integer
            Using fs As New IO.FileStream(MemoDatei, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
                Dim kopf(7) As Byte
                fs.Read(kopf, 0, 8)
                block = Gross(kopf, 0, 4)
                Dim groesse As Integer = Gross(kopf, 6, 2)
                Dim bloecke As Integer = (8 + daten.Length + groesse - 1) \ groesse
                Dim satz(bloecke * groesse - 1) As Byte
                Array.Copy(Gross(1), 0, satz, 0, 4)
                Array.Copy(Gross(daten.Length), 0, satz, 4, 4)
                Array.Copy(daten, 0, satz, 8, daten.Length)
                fs.Position = CLng(block) * groesse
                fs.Write(satz, 0, satz.Length)
                fs.Position = 0
                fs.Write(Gross(block + bloecke), 0, 4)
            End Using
            Memo = Nothing
            Return block
        End Function

        ''' <summary>Sets the given fields (number, value) of a record in Zeilen and writes the record to the file.</summary>
        Public Sub Schreiben(ByVal Zeile As Integer, ByVal Werte As Dictionary(Of Integer, Object))
            Dim satz(Satzlaenge - 1) As Byte
            Using fs As New IO.FileStream(Datei, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
                Dim p As Long = Kopflaenge + CLng(Satznummern(Zeile)) * Satzlaenge
                fs.Position = p
                fs.Read(satz, 0, Satzlaenge)
                For Each w As KeyValuePair(Of Integer, Object) In Werte
                    Dim f As DbfFeld = Felder(w.Key)
                    Dim bytes() As Byte = Feldbytes(f, w.Value)
                    Array.Copy(bytes, 0, satz, f.Versatz, f.Laenge)
                    Zeilen(Zeile)(w.Key) = Wert(satz, f.Versatz, f)
                Next
                fs.Position = p
                fs.Write(satz, 0, Satzlaenge)
                Dim heute As Date = Date.Today
                fs.Position = 1
                fs.Write({CByte(heute.Year Mod 100), CByte(heute.Month), CByte(heute.Day)}, 0, 3)
            End Using
        End Sub

        Private Function Feldbytes(ByVal f As DbfFeld, ByVal v As Object) As Byte()
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            Dim s As String
            Select Case f.Typ
                Case "D"c
                    If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v).Trim = "") Then
                        s = ""
                    Else
                        Dim d As Date = Convert.ToDateTime(v, Globalization.CultureInfo.CurrentCulture)
                        s = If(d.Date = LeeresDatum, "", d.ToString("yyyyMMdd", inv))
                    End If
                Case "N"c, "F"c
                    s = Convert.ToDecimal(If(v, 0D), inv).ToString("F" & f.Dezimalen, inv)
                    If s.Length > f.Laenge Then s = New String("*"c, f.Laenge)
                    s = s.PadLeft(f.Laenge)
                Case "L"c
                    s = If(Convert.ToBoolean(v), "T", "F")
                Case "I"c
                    Return BitConverter.GetBytes(Convert.ToInt32(v, inv))
                Case "M"c
                    Dim block As Integer = MemoAnhaengen(If(v Is Nothing, "", Convert.ToString(v, inv)))
                    If f.Laenge = 4 Then Return BitConverter.GetBytes(block)
                    s = If(block = 0, "", block.ToString(inv).PadLeft(f.Laenge))
                Case Else
                    s = If(v Is Nothing, "", Convert.ToString(v, inv))
            End Select
            Dim b() As Byte = Ansi.GetBytes(s.PadRight(f.Laenge))
            ReDim Preserve b(f.Laenge - 1)
            Return b
        End Function
    End Class

End Namespace
