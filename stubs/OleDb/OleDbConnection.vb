' Stand-in for the OleDb provider of the agent's FoxPro tables (Provider=VFPOLEDB.1): the connection.
' Data Source names a folder of free .dbf tables; Open only checks that the folder is there, every
' statement opens the table file it names. Compiled into the desk program (Mono has no OleDb).
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Open accepts only a provider starting with VFPOLEDB and an existing Data Source folder, and
    ''' reopens without complaint where the real connection throws if it is already open. Close only
    ''' resets the state, ServerVersion is fixed, and ChangeDatabase and transactions always throw
    ''' NotSupportedException.
    ''' </summary>
    Public Class OleDbConnection
        Inherits Common.DbConnection

        Private _ConnectionString As String = ""
        Private _State As ConnectionState = ConnectionState.Closed
        Private _Ordner As String = ""

        Public Sub New()
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal value As String)
                _ConnectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _Ordner
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "09.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _State
            End Get
        End Property

        ''' <summary>The folder of the tables, with the separators of this system.</summary>
        Friend ReadOnly Property Ordner As String
            Get
                Return _Ordner
            End Get
        End Property

        Public Overrides Sub Open()
            Dim b As New Common.DbConnectionStringBuilder
            b.ConnectionString = _ConnectionString
            Dim provider As Object = Nothing
            b.TryGetValue("Provider", provider)
            If Not CStr(If(provider, "")).StartsWith("VFPOLEDB", StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("The provider '" & CStr(provider) & "' is not registered on the local machine.")
            End If
            Dim quelle As Object = Nothing
            b.TryGetValue("Data Source", quelle)
            Dim ordner As String = CStr(If(quelle, "")).Trim
            If IO.Path.DirectorySeparatorChar <> "\"c Then ordner = ordner.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If ordner = "" OrElse Not IO.Directory.Exists(ordner) Then
                Throw New IO.DirectoryNotFoundException("Invalid path or file name: '" & ordner & "'")
            End If
            _Ordner = ordner
            _State = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            _State = ConnectionState.Closed
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Dim c As New OleDbCommand
            c.Connection = Me
            Return c
        End Function
    End Class

End Namespace
