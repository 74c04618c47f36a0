' Stand-in for the OleDb provider of the agent's FoxPro tables (Provider=VFPOLEDB.1): the command.
' The statement is run by FoxSql on the .dbf tables of the connection's folder; the ? marks take the
' parameters by position, their names are ignored (as OLE DB does).

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Runs its text through FoxSql on the open connection's folder, passing each parameter value
    ''' in collection order with DBNull turned into Nothing. CommandType, CommandTimeout, the
    ''' transaction and each parameter's Direction are kept but never read. So stored procedures,
    ''' TableDirect and output parameters do not work as they do in the real provider.
    ''' </summary>
    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private _Verbindung As OleDbConnection
        Private ReadOnly _Parameter As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbTransaction As Common.DbTransaction

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _Verbindung
            End Get
            Set(ByVal value As Common.DbConnection)
                _Verbindung = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _Parameter
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _Parameter
            End Get
        End Property

        Private Function Ordner() As String
            If _Verbindung Is Nothing OrElse _Verbindung.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available connection.")
            End If
            Return _Verbindung.Ordner
        End Function

        Private Function Werte() As List(Of Object)
            Dim l As New List(Of Object)
            For Each p As OleDbParameter In _Parameter
                l.Add(If(TypeOf p.Value Is DBNull, Nothing, p.Value))
            Next
            Return l
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(FoxSql.Ausfuehren(Ordner, CommandText, Werte).Tabelle)
        End Function

        ''' <summary>
        ''' The behavior argument is ignored here, so CommandBehavior.CloseConnection or SingleRow
        ''' has no effect, unlike in the real command.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return ExecuteReader()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim e As FoxErgebnis = FoxSql.Ausfuehren(Ordner, CommandText, Werte)
            If e.Tabelle IsNot Nothing Then Return -1
            Return e.Anzahl
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim t As DataTable = FoxSql.Ausfuehren(Ordner, CommandText, Werte).Tabelle
            If t Is Nothing OrElse t.Rows.Count = 0 OrElse t.Columns.Count = 0 Then Return Nothing
            Return t.Rows(0)(0)
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub, whereas the real command passes them on to
        ''' the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter
        End Function
    End Class

    Public Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly _Liste As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            _Liste.Add(p)
            Return p
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _Liste.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _Liste
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            _Liste.Add(DirectCast(value, OleDbParameter))
            Return _Liste.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _Liste.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _Liste.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_Liste, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _Liste.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return _Liste(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            ' A name not in the list makes IndexOf give -1, so this throws
            ' ArgumentOutOfRangeException from the list, where the real collection throws
            ' IndexOutOfRangeException.
            Return _Liste(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _Liste.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _Liste.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _Liste.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _Liste.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _Liste.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _Liste.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            _Liste(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            _Liste(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

End Namespace
