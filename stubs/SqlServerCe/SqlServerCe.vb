' Stand-in for System.Data.SqlServerCe, SQL Server Compact, whose engine runs only on Windows: the
' SqlCe* types that SmartEstateMobile's TableAdapters call, handing the work on to SQLite through
' Mono.Data.Sqlite. The database is the file that the connection string's Data Source names.

Public Class SqlCeConnection
    Inherits DbConnection

    Private _connectionString As String = ""
    Friend Sqlite As SqliteConnection

    Public Overrides Property ConnectionString() As String
        Get
            Return _connectionString
        End Get
        Set(ByVal value As String)
            _connectionString = value
        End Set
    End Property

    ''' <summary>The database file: Data Source, which may be a file: URI, with \ read as the
    ''' device reads it, as a separator.</summary>
    Public Overrides ReadOnly Property DataSource() As String
        Get
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
            Dim path As String = CStr(builder("Data Source")).Trim().Replace("\"c, "/"c)
            Return Text.RegularExpressions.Regex.Replace(path, "^file:/*", "/", Text.RegularExpressions.RegexOptions.IgnoreCase)
        End Get
    End Property

    Public Overrides ReadOnly Property State() As ConnectionState
        Get
            Return If(Sqlite Is Nothing, ConnectionState.Closed, Sqlite.State)
        End Get
    End Property

    ' A missing file is an error, as on the device: SQLite would make a new one.
    Public Overrides Sub Open()
        Sqlite = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
        Sqlite.Open()
    End Sub

    Public Overrides Sub Close()
        If Sqlite IsNot Nothing Then Sqlite.Dispose()
        Sqlite = Nothing
    End Sub

    Public Overrides ReadOnly Property Database() As String
        Get
            Return ""
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion() As String
        Get
            ' Returns the SQLite engine's version string, not a SQL Server Compact version as the
            ' real SqlCeConnection reports.
            Return Sqlite.ServerVersion
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        Throw New NotSupportedException()
    End Sub

    ''' <summary>
    ''' This stub supports no transactions and throws here, unlike SQL Server Compact, whose
    ''' SqlCeConnection.BeginTransaction returns a working SqlCeTransaction.
    ''' </summary>
    Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
        Throw New NotSupportedException()
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand With {.Connection = Me}
    End Function
End Class

Public Class SqlCeCommand
    Inherits DbCommand

    Private ReadOnly _parameters As New SqlCeParameterCollection

    Public Overrides Property CommandText() As String
    Public Overrides Property CommandTimeout() As Integer
    Public Overrides Property CommandType() As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible() As Boolean
    Public Overrides Property UpdatedRowSource() As UpdateRowSource
    Protected Overrides Property DbConnection() As DbConnection
    Protected Overrides Property DbTransaction() As DbTransaction

    Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    ' The same statement as a SQLite command on the connection's SQLite database.
    Private Function ToSqlite() As SqliteCommand
        Dim command As New SqliteCommand(CommandText, CType(DbConnection, SqlCeConnection).Sqlite)
        For Each parameter As SqlCeParameter In _parameters
            command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.DbType) With {.Value = parameter.Value})
        Next
        Return command
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using command As SqliteCommand = ToSqlite()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using command As SqliteCommand = ToSqlite()
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The reader handed back is Mono.Data.Sqlite's SqliteDataReader, not a SqlCeDataReader, so
    ''' code that casts the result to SqlCeDataReader fails.
    ''' </summary>
    Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
        Return ToSqlite().ExecuteReader(behavior)
    End Function

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter
    End Function

    Public Overrides Sub Cancel()
    End Sub

    ''' <summary>
    ''' Does nothing here, whereas SQL Server Compact's Prepare compiles the command on the data
    ''' source.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub
End Class

Public Class SqlCeParameter
    Inherits DbParameter

    Private _dbType As DbType = DbType.String

    Public Overrides Property DbType() As DbType
        Get
            Return _dbType
        End Get
        Set(ByVal value As DbType)
            _dbType = value
        End Set
    End Property

    Public Overrides Sub ResetDbType()
        _dbType = DbType.String
    End Sub

    Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable() As Boolean
    Public Overrides Property ParameterName() As String = ""
    Public Overrides Property Size() As Integer
    Public Overrides Property SourceColumn() As String = ""
    Public Overrides Property SourceColumnNullMapping() As Boolean
    Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value() As Object
End Class

Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _items As New List(Of SqlCeParameter)

    Public Overrides ReadOnly Property Count() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot() As Object
        Get
            Return _items
        End Get
    End Property

    Public Overrides Function Add(ByVal value As Object) As Integer
        _items.Add(CType(value, SqlCeParameter))
        Return _items.Count - 1
    End Function

    Public Overrides Sub AddRange(ByVal values As Array)
        For Each value As Object In values
            Add(value)
        Next
    End Sub

    Public Overrides Sub Clear()
        _items.Clear()
    End Sub

    Public Overrides Function Contains(ByVal value As Object) As Boolean
        Return _items.Contains(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function Contains(ByVal value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
        CType(_items, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _items.GetEnumerator()
    End Function

    Public Overrides Function IndexOf(ByVal value As Object) As Integer
        Return _items.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
        Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
        _items.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(ByVal value As Object)
        _items.Remove(TryCast(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(ByVal index As Integer)
        _items.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(ByVal parameterName As String)
        _items.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
        Return _items(index)
    End Function

    Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
        Return _items(IndexOf(parameterName))
    End Function

    Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
        _items(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
        _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub
End Class

''' <summary>
''' Only the parameterless constructor and DbDataAdapter's members are available, unlike the real
''' SqlCeDataAdapter, which also has constructors taking a command or a command text and connection.
''' </summary>
Public Class SqlCeDataAdapter
    Inherits DbDataAdapter
End Class
