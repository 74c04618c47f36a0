' Stand-in for SQL Server: the TDS 7.4 wire format (packets, tokens, typed values) as SqlClient speaks it.
Imports System.IO
Imports System.Numerics
Imports System.Text

''' <summary>The SQL Server type of a result column or a parameter.</summary>
Public Class ColType
    Public Kind As String          ' int bigint smallint tinyint bit float real decimal datetime nvarchar varbinary
    Public Scale As Integer
    Public Precision As Integer = 38 ' decimal: the declared precision; 38 for sums and arithmetic
    Public Max As Boolean          ' nvarchar(max)/varbinary(max): sent as PLP
    Public Sub New(kind As String, Optional scale As Integer = 0)
        Me.Kind = kind : Me.Scale = scale
    End Sub

    ''' <summary>Maps a declared T-SQL type name ("decimal(9,2)", "nvarchar(50)", "int") to a column type.</summary>
    Public Shared Function FromName(name As String) As ColType
        If String.IsNullOrWhiteSpace(name) Then Return Nothing
        Dim n = name.Trim().ToLowerInvariant()
        Dim m = RegularExpressions.Regex.Match(n, "^([a-z_0-9]+)[^(]*(?:\(\s*(\w+)\s*(?:,\s*(\d+))?\s*\))?")
        Dim b = m.Groups(1).Value
        Select Case b
            Case "int", "integer" : Return New ColType("int")
            Case "bigint" : Return New ColType("bigint")
            Case "smallint" : Return New ColType("smallint")
            Case "tinyint" : Return New ColType("tinyint")
            Case "bit", "boolean" : Return New ColType("bit")
            Case "float", "double" : Return New ColType("float")
            Case "real" : Return New ColType("real")
            Case "decimal", "numeric", "dec"
                Return New ColType("decimal", If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)) With {.Precision = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 18)}
            ' money and smallmoney become a decimal of scale 4 here, whereas a real server keeps
            ' them as its money types on the wire.
            Case "money", "smallmoney" : Return New ColType("decimal", 4)
            ' Every date and time type collapses to datetime here, which drops the finer precision
            ' of datetime2 and the offset of datetimeoffset and gives date a time part; a real
            ' server keeps each type.
            Case "datetime", "smalldatetime", "datetime2", "date", "datetimeoffset" : Return New ColType("datetime")
            ' uniqueidentifier, time and xml are treated as nvarchar here, while a real server
            ' describes and sends each of them with its own type.
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "uniqueidentifier", "time", "xml", "string"
                Return New ColType("nvarchar")
            Case "binary", "varbinary", "image", "blob", "timestamp", "rowversion" : Return New ColType("varbinary")
        End Select
        Return Nothing
    End Function
End Class

''' <summary>Reads TDS messages (one or more packets) from the client and sends answers in packets.</summary>
Public Class TdsStream
    Private ReadOnly s As Stream
    Public Const PacketSize As Integer = 4096
    Public Sub New(s As Stream)
        Me.s = s
    End Sub

    Private Function ReadFully(buf As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = s.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Reads one message; returns Nothing when the client closed the connection.</summary>
    Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim hdr(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(hdr, 8) Then Return Nothing
            Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadFully(body, len - 8) Then Return Nothing
            ms.Write(body, 0, len - 8)
            If first Then type = hdr(0) : status = hdr(1) : first = False
            If (hdr(1) And 1) = 1 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub Send(type As Byte, data As Byte())
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = type : p(1) = CByte(If(last, 1, 0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            ' Every packet carries the same fixed SPID and a zero window byte, whereas a real
            ' server writes the session's own SPID into the header.
            p(4) = 0 : p(5) = 51 : p(6) = id : p(7) = 0
            Array.Copy(data, pos, p, 8, n)
            s.Write(p, 0, p.Length)
            pos += n : id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub
End Class

''' <summary>Builds the token stream of one answer.</summary>
Public Class TdsWriter
    Public ReadOnly Ms As New MemoryStream()
    Public ReadOnly W As BinaryWriter
    Private lastDoneStatus As Long = -1
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Sub New()
        W = New BinaryWriter(Ms, Encoding.Unicode)
    End Sub

    Public Sub BVarChar(s As String)
        s = If(s, "")
        If s.Length > 255 Then s = s.Substring(0, 255)
        W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(s As String)
        s = If(s, "")
        W.Write(CUShort(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>Writes a token whose body starts with a 2-byte length.</summary>
    Private Sub Sized(token As Byte, body As Action(Of TdsWriter))
        Dim t As New TdsWriter()
        body(t)
        Dim b = t.Ms.ToArray()
        W.Write(token) : W.Write(CUShort(b.Length)) : W.Write(b)
    End Sub

    Public Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
        Sized(&HE3, Sub(t)
                        t.W.Write(kind) : t.BVarChar(newValue) : t.BVarChar(oldValue)
                    End Sub)
    End Sub
    Public Sub EnvChangeBytes(kind As Byte, newValue As Byte(), oldValue As Byte())
        Sized(&HE3, Sub(t)
                        t.W.Write(kind)
                        t.W.Write(CByte(newValue.Length)) : t.W.Write(newValue)
                        t.W.Write(CByte(oldValue.Length)) : t.W.Write(oldValue)
                    End Sub)
    End Sub

    Public Sub LoginAck()
        Sized(&HAD, Sub(t)
                        ' The TDS version and server version in this acknowledgement are fixed,
                        ' while a real server reports the ones it actually negotiated and runs.
                        t.W.Write(CByte(1)) : t.W.Write(New Byte() {&H74, 0, 0, 4})
                        t.BVarChar("Microsoft SQL Server") : t.W.Write(New Byte() {15, 0, 7, &HD0})
                    End Sub)
    End Sub

    Public Sub [Error](number As Integer, cls As Byte, message As String, Optional proc As String = "", Optional info As Boolean = False)
        Sized(If(info, &HABUS, &HAAUS), Sub(t)
                                            t.W.Write(number) : t.W.Write(CByte(1)) : t.W.Write(cls)
                                            ' The state and line number are always 1 and the
                                            ' server name is fixed, while a real server sends the
                                            ' real state, its own name and the line that raised
                                            ' the message.
                                            t.UsVarChar(message) : t.BVarChar("SQLSTANDIN") : t.BVarChar(proc) : t.W.Write(1)
                                        End Sub)
    End Sub

    ''' <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF). Status 1 = more, 2 = error, 0x10 = count valid.</summary>
    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(token)
        lastDoneStatus = Ms.Position
        W.Write(CUShort(status Or 1)) : W.Write(CUShort(curCmd)) : W.Write(count)
    End Sub
    ''' <summary>Clears the "more" bit of the last DONE token so the client sees the end of the answer.</summary>
    Public Sub EndAnswer()
        If lastDoneStatus < 0 Then Done(&HFD, 0, 0, 0)
        Dim b = Ms.GetBuffer()
        b(CInt(lastDoneStatus)) = CByte(b(CInt(lastDoneStatus)) And &HFE)
    End Sub

    Public Sub TypeInfo(c As ColType)
        Select Case c.Kind
            Case "int" : W.Write(CByte(&H26)) : W.Write(CByte(4))
            Case "bigint" : W.Write(CByte(&H26)) : W.Write(CByte(8))
            Case "smallint" : W.Write(CByte(&H26)) : W.Write(CByte(2))
            Case "tinyint" : W.Write(CByte(&H26)) : W.Write(CByte(1))
            Case "bit" : W.Write(CByte(&H68)) : W.Write(CByte(1))
            Case "float" : W.Write(CByte(&H6D)) : W.Write(CByte(8))
            Case "real" : W.Write(CByte(&H6D)) : W.Write(CByte(4))
            ' Decimal always goes out with a 17-byte length whatever its precision, whereas a real
            ' server uses the smallest length that fits the precision (5, 9, 13 or 17).
            Case "decimal" : W.Write(CByte(&H6A)) : W.Write(CByte(17)) : W.Write(CByte(c.Precision)) : W.Write(CByte(c.Scale))
            Case "datetime" : W.Write(CByte(&H6F)) : W.Write(CByte(8))
            Case "varbinary" : W.Write(CByte(&HA5)) : W.Write(If(c.Max, &HFFFFUS, 8000US))
            Case Else : W.Write(CByte(&HE7)) : W.Write(If(c.Max, &HFFFFUS, 8000US)) : W.Write(Collation)
        End Select
    End Sub

    Public Sub ReturnValue(ordinal As Integer, name As String, v As Object, typeName As String)
        Dim ct = If(ColType.FromName(typeName), New ColType("nvarchar"))
        W.Write(CByte(&HAC)) : W.Write(CUShort(ordinal)) : BVarChar(name) : W.Write(CByte(1)) : W.Write(0) : W.Write(CUShort(&H9))
        TypeInfo(ct) : Value(v, ct)
    End Sub

    Public Sub ColMetadata(names As IList(Of String), types As IList(Of ColType))
        W.Write(CByte(&H81)) : W.Write(CUShort(names.Count))
        For i = 0 To names.Count - 1
            W.Write(0) : W.Write(CUShort(&H9)) ' user type; flags: nullable, updateable unknown
            TypeInfo(types(i))
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(values As Object(), types As IList(Of ColType))
        W.Write(CByte(&HD1))
        For i = 0 To values.Length - 1
            Value(values(i), types(i))
        Next
    End Sub

    ''' <summary>Writes one value in the wire form of the given type (NULL when it does not convert).</summary>
    Public Sub Value(v As Object, c As ColType)
        ' A value that fails to convert or does not fit the column type goes out as NULL here,
        ' whereas a real server stops the statement with a conversion or overflow error.
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Try
            Select Case c.Kind
                Case "int", "bigint", "smallint", "tinyint"
                    If isNull Then W.Write(CByte(0)) : Return
                    Dim l = Convert.ToInt64(Values.ToNumber(v))
                    Select Case c.Kind
                        Case "int" : W.Write(CByte(4)) : W.Write(CInt(l))
                        Case "bigint" : W.Write(CByte(8)) : W.Write(l)
                        Case "smallint" : W.Write(CByte(2)) : W.Write(CShort(l))
                        Case Else : W.Write(CByte(1)) : W.Write(CByte(l))
                    End Select
                Case "bit"
                    If isNull Then W.Write(CByte(0)) : Return
                    W.Write(CByte(1)) : W.Write(CByte(If(Values.ToNumber(v) <> 0, 1, 0)))
                Case "float", "real"
                    If isNull Then W.Write(CByte(0)) : Return
                    Dim d = Convert.ToDouble(Values.ToNumber(v))
                    If c.Kind = "real" Then W.Write(CByte(4)) : W.Write(CSng(d)) Else W.Write(CByte(8)) : W.Write(d)
                Case "decimal"
                    If isNull Then W.Write(CByte(0)) : Return
                    Dim d = Math.Round(Values.ToNumber(v), c.Scale, MidpointRounding.AwayFromZero)
                    Dim mag = BigInteger.Abs(New BigInteger(d * CDec(Math.Pow(10, c.Scale))))
                    Dim bytes(15) As Byte
                    Dim mb = mag.ToByteArray()
                    Array.Copy(mb, bytes, Math.Min(16, mb.Length))
                    W.Write(CByte(17)) : W.Write(CByte(If(d < 0, 0, 1))) : W.Write(bytes)
                Case "datetime"
                    If isNull Then W.Write(CByte(0)) : Return
                    Dim dt = Values.ToDate(v)
                    Dim days = (dt.Date - New Date(1900, 1, 1)).Days
                    Dim ticks = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 300 / 1000))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    W.Write(CByte(8)) : W.Write(days) : W.Write(CUInt(ticks))
                Case "varbinary"
                    Dim b As Byte() = If(isNull, Nothing, If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(Values.ToText(v))))
                    Sized(b, c.Max)
                Case Else
                    Sized(If(isNull, Nothing, Encoding.Unicode.GetBytes(Values.ToText(v))), c.Max)
            End Select
        Catch ex As Exception
            ' every conversion happens before the first byte is written, so NULL can still go out
            Value(Nothing, c)
        End Try
    End Sub

    Private Sub Sized(b As Byte(), max As Boolean)
        If max Then
            If b Is Nothing Then W.Write(-1L) : Return
            W.Write(CLng(b.Length))
            If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
            W.Write(0)
        Else
            If b Is Nothing Then W.Write(&HFFFFUS) : Return
            W.Write(CUShort(b.Length)) : W.Write(b)
        End If
    End Sub
End Class

''' <summary>Reads parameter values sent by the client (RPC requests).</summary>
Public Class TdsReader
    Public ReadOnly R As BinaryReader
    Private Shared ReadOnly Latin As Encoding = CodePagesEncoding()
    Public Sub New(data As Byte(), offset As Integer)
        R = New BinaryReader(New MemoryStream(data, offset, data.Length - offset))
    End Sub
    Private Shared Function CodePagesEncoding() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return R.BaseStream.Position >= R.BaseStream.Length
        End Get
    End Property
    Public Function BVarChar() As String
        Dim n = R.ReadByte()
        Return Encoding.Unicode.GetString(R.ReadBytes(n * 2))
    End Function
    Public Function UsVarChar() As String
        Dim n = R.ReadUInt16()
        Return Encoding.Unicode.GetString(R.ReadBytes(n * 2))
    End Function

    ''' <summary>Reads TYPE_INFO and the value that follows. typeName gets the T-SQL type name.</summary>
    Public Function TypedValue(ByRef typeName As String) As Object
        Dim t = R.ReadByte()
        Select Case t
            Case &H1F : typeName = "int" : Return DBNull.Value
            Case &H30 : typeName = "tinyint" : Return CLng(R.ReadByte())
            Case &H32 : typeName = "bit" : Return CLng(R.ReadByte())
            Case &H34 : typeName = "smallint" : Return CLng(R.ReadInt16())
            Case &H38 : typeName = "int" : Return CLng(R.ReadInt32())
            Case &H7F : typeName = "bigint" : Return R.ReadInt64()
            Case &H3B : typeName = "real" : Return CDbl(R.ReadSingle())
            Case &H3E : typeName = "float" : Return R.ReadDouble()
            Case &H3C : typeName = "money" : Return Money(8)
            Case &H7A : typeName = "smallmoney" : Return Money(4)
            Case &H3D : typeName = "datetime" : Return DateTimeValue(8)
            Case &H3A : typeName = "smalldatetime" : Return DateTimeValue(4)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim max = R.ReadByte()
                Dim len = R.ReadByte()
                typeName = Choose(t, max)
                If len = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        Select Case len
                            Case 1 : Return CLng(R.ReadByte())
                            Case 2 : Return CLng(R.ReadInt16())
                            Case 4 : Return CLng(R.ReadInt32())
                            Case Else : Return R.ReadInt64()
                        End Select
                    Case &H68 : Return CLng(R.ReadByte())
                    Case &H6D : Return If(len = 4, CDbl(R.ReadSingle()), R.ReadDouble())
                    Case &H6E : Return Money(len)
                    Case &H6F : Return DateTimeValue(len)
                    Case Else : Return New Guid(R.ReadBytes(16)).ToString()
                End Select
            Case &H6A, &H6C
                R.ReadByte()
                Dim prec = R.ReadByte(), scale = R.ReadByte()
                typeName = "decimal(" & prec & "," & scale & ")"
                Dim len = R.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim sign = R.ReadByte()
                Dim mb = R.ReadBytes(len - 1)
                Dim mag As New BigInteger(mb.Concat({CByte(0)}).ToArray())
                Dim d = CDec(mag) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -d, d)
            Case &H28
                typeName = "date"
                Dim len = R.ReadByte()
                If len = 0 Then Return DBNull.Value
                Return New Date(1, 1, 1).AddDays(Days3())
            Case &H29, &H2A, &H2B
                Dim scale = R.ReadByte()
                typeName = If(t = &H29, "time", "datetime2")
                Dim len = R.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim tb = R.ReadBytes(tlen).Concat(New Byte(7 - tlen) {}).ToArray()
                Dim tod = TimeSpan.FromTicks(CLng(BitConverter.ToInt64(tb, 0) * Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return tod.ToString()
                Dim d = New Date(1, 1, 1).AddDays(Days3()).Add(tod)
                ' The datetimeoffset offset is read and dropped and the value is reported as
                ' datetime2, unlike a real server, which keeps the offset.
                If t = &H2B Then R.ReadInt16()
                Return d
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim max = R.ReadUInt16()
                Dim isText = t <> &HA5 AndAlso t <> &HAD
                If isText Then R.ReadBytes(5)
                Dim unicode = t = &HE7 OrElse t = &HEF
                typeName = If(t = &HA7, "varchar", If(t = &HAF, "char", If(unicode, "nvarchar", "varbinary")))
                Dim b As Byte()
                If max = &HFFFF Then
                    b = Plp()
                Else
                    Dim len = R.ReadUInt16()
                    b = If(len = &HFFFF, Nothing, R.ReadBytes(len))
                End If
                If b Is Nothing Then Return DBNull.Value
                If Not isText Then Return b
                Return If(unicode, Encoding.Unicode.GetString(b), Latin.GetString(b))
            Case &H23, &H63, &H22
                R.ReadInt32()
                If t <> &H22 Then R.ReadBytes(5)
                typeName = If(t = &H22, "image", "ntext")
                Dim n = R.ReadInt32()            ' an RPC parameter has no text pointer, only the length
                If n = -1 Then Return DBNull.Value
                Dim b = R.ReadBytes(n)
                Return If(t = &H22, CObj(b), If(t = &H63, Encoding.Unicode.GetString(b), Latin.GetString(b)))
        End Select
        ' Any parameter type not handled above throws here, sql_variant among them, which a real
        ' server accepts.
        Throw New NotSupportedException("parameter type 0x" & t.ToString("X2"))
    End Function

    Private Shared Function Choose(t As Byte, len As Byte) As String
        Select Case t
            Case &H26 : Return If(len = 1, "tinyint", If(len = 2, "smallint", If(len = 4, "int", "bigint")))
            Case &H68 : Return "bit"
            Case &H6D : Return "float"
            Case &H6E : Return "money"
            Case &H6F : Return If(len = 4, "smalldatetime", "datetime")
            Case Else : Return "uniqueidentifier"
        End Select
    End Function
    Private Function Days3() As Integer
        Dim b = R.ReadBytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function
    Private Function Money(len As Integer) As Decimal
        If len = 4 Then Return CDec(R.ReadInt32()) / 10000D
        Dim hi = R.ReadInt32(), lo = R.ReadUInt32()
        Return CDec((CLng(hi) << 32) Or lo) / 10000D
    End Function
    Private Function DateTimeValue(len As Integer) As Date
        If len = 4 Then
            Dim d = R.ReadUInt16(), m = R.ReadUInt16()
            Return New Date(1900, 1, 1).AddDays(d).AddMinutes(m)
        End If
        Dim days = R.ReadInt32(), ticks = R.ReadUInt32()
        Return New Date(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 1000.0 / 300))
    End Function
    Private Function Plp() As Byte()
        Dim total = R.ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = R.ReadInt32()
            If n = 0 Then Exit Do
            ms.Write(R.ReadBytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function
End Class
