' Stand-in for the OleDb provider of the agent's FoxPro tables (Provider=VFPOLEDB.1): the data reader
' over the rows a select gave, and the data adapter that fills a DataTable from it.

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Serves the rows of a finished result from an in-memory DataTableReader, so every method
    ''' answers from that table. Unlike the real reader, which reads from the provider, it does not
    ''' depend on the connection staying open.
    ''' </summary>
    Public Class OleDbDataReader
        Inherits Common.DbDataReader

        Private ReadOnly _Leser As DataTableReader

        Friend Sub New(ByVal ergebnis As DataTable)
            _Leser = New DataTableReader(ergebnis)
        End Sub

        Public Overrides Function Read() As Boolean
            Return _Leser.Read()
        End Function

        Public Overrides Sub Close()
            _Leser.Close()
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _Leser.IsClosed
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            Return _Leser.NextResult()
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return -1
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _Leser.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _Leser.FieldCount
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _Leser(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _Leser(name)
            End Get
        End Property

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _Leser.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _Leser.GetOrdinal(name)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _Leser.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _Leser.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _Leser.GetSchemaTable()
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return _Leser.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return _Leser.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _Leser.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return _Leser.GetString(ordinal)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return _Leser.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return _Leser.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return _Leser.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return _Leser.GetFloat(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return _Leser.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return _Leser.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _Leser.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return _Leser.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _Leser.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _Leser.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return _Leser.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return _Leser.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return _Leser.GetInt64(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _Leser.GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' Only the parameterless constructor is given, while the real OleDbDataAdapter also has
    ''' constructors that take a select command or command text with a connection, and typed command
    ''' properties.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Sub New()
        End Sub
    End Class

End Namespace
