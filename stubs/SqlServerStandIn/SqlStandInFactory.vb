' Stand-in for SQL Server (no server here): an ADO.NET provider over Mono.Data.Sqlite. Each database is the
' SQLite file <Data Source>/<db>.db; the connection's main file is its Initial Catalog, and the other
' databases its SQL names are ATTACHed on demand under their own name. Mono.Data.Sqlite's own adapter,
' command builder and parameter do their work; the classes here add the database mapping and hand every
' statement through SqlTranslation before SQLite runs it.

''' <summary>
''' The provider factory, registered under the invariant name SqlServerStandIn.
''' </summary>
Public NotInheritable Class SqlStandInFactory
    Inherits DbProviderFactory

    Public Shared ReadOnly Instance As New SqlStandInFactory

    Public Overrides Function CreateConnection() As DbConnection
        Return New StandInConnection
    End Function

    Public Overrides Function CreateCommand() As DbCommand
        Return New StandInCommand
    End Function

    Public Overrides Function CreateDataAdapter() As DbDataAdapter
        Return New SqliteDataAdapter
    End Function

    Public Overrides Function CreateCommandBuilder() As DbCommandBuilder
        Return New SqliteCommandBuilder
    End Function

    Public Overrides Function CreateParameter() As DbParameter
        Return New SqliteParameter
    End Function
End Class

''' <summary>
''' Connection string: Data Source=&lt;folder&gt;;Initial Catalog=&lt;default db&gt;; other keywords are
''' ignored. A relative folder resolves against the program's folder.
''' </summary>
Public Class StandInConnection
    Inherits DbConnection

    Friend ReadOnly Inner As New SqliteConnection
    Private _connectionString As String = ""
    Private _folder As String = ""
    Private _database As String = ""
    ' Databases this connection has used; SQLite drops attachments on close, so Open attaches them again.
    Private ReadOnly _attached As New List(Of String)

    Shared Sub New()
        SqlTranslation.RegisterFunctions()
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            Dim settings As New DbConnectionStringBuilder With {.ConnectionString = value}
            _folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, CStr(settings("Data Source")))
            _database = CStr(settings("Initial Catalog"))
            Inner.ConnectionString = New SqliteConnectionStringBuilder With {
                .DataSource = DatabaseFile(_database), .FailIfMissing = True, .Pooling = False}.ToString
            _connectionString = value
        End Set
    End Property

    Friend Function DatabaseFile(db As String) As String
        Return Path.Combine(_folder, db & ".db")
    End Function

    ''' <summary>
    ''' The SQLite schema name for database db: main for the default one, else [db], attached when first named.
    ''' </summary>
    Friend Function SchemaOf(db As String) As String
        If String.Equals(db, _database, StringComparison.OrdinalIgnoreCase) Then Return "main"
        If Not _attached.Exists(Function(d) String.Equals(d, db, StringComparison.OrdinalIgnoreCase)) Then
            If Not File.Exists(DatabaseFile(db)) Then
                ' SQL Server's wording for a database that does not exist, but raised as a
                ' SqliteException, not the SqlException that SqlClient throws.
                Throw New SqliteException(String.Format("Database '{0}' does not exist. Make sure that the name is entered correctly.", db))
            End If
            _attached.Add(db)
            If Inner.State = ConnectionState.Open Then Attach(db)
        End If
        Return "[" & db & "]"
    End Function

    Private Sub Attach(db As String)
        Using cmd As SqliteCommand = Inner.CreateCommand()
            cmd.CommandText = "ATTACH DATABASE @file AS [" & db & "]"
            cmd.Parameters.AddWithValue("@file", DatabaseFile(db))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Overrides ReadOnly Property Database As String
        Get
            Return _database
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return _folder
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        ' In this stub ChangeDatabase always throws NotSupportedException, unlike
        ' SqlConnection.ChangeDatabase, which switches the open connection to the named database;
        ' here another database is reached only by naming it in the SQL, which SchemaOf attaches.
        Throw New NotSupportedException("ChangeDatabase")
    End Sub

    Public Overrides Sub Open()
        Inner.Open()
        For Each db As String In _attached
            Attach(db)
        Next
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    ''' <summary>
    ''' SQLite transactions are serializable whatever level is asked for.
    ''' </summary>
    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return New StandInTransaction(Me, Inner.BeginTransaction())
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New StandInCommand With {.Connection = Me}
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class

Public Class StandInTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As StandInConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(connection As StandInConnection, inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub
End Class

''' <summary>
''' Keeps the T-SQL text as given and runs its SQLite translation; parameters are SqliteParameters.
''' </summary>
Public Class StandInCommand
    Inherits DbCommand

    Friend ReadOnly Inner As New SqliteCommand
    Private _commandText As String = ""
    Private _connection As StandInConnection
    Private _transaction As StandInTransaction

    Public Overrides Property CommandText As String
        Get
            Return _commandText
        End Get
        Set(value As String)
            _commandText = value
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return Inner.CommandTimeout
        End Get
        Set(value As Integer)
            Inner.CommandTimeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return Inner.CommandType
        End Get
        Set(value As CommandType)
            Inner.CommandType = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return Inner.UpdatedRowSource
        End Get
        Set(value As UpdateRowSource)
            Inner.UpdatedRowSource = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            _connection = CType(value, StandInConnection)
            Inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return Inner.Parameters
        End Get
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(value As DbTransaction)
            _transaction = CType(value, StandInTransaction)
            Inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
        End Set
    End Property

    Public Overrides Sub Cancel()
        Inner.Cancel()
    End Sub

    ''' <summary>
    ''' Prepare does nothing in this stub, unlike SqlCommand.Prepare, which prepares the command on
    ''' the server; the T-SQL is translated and passed to SQLite only when an Execute method runs.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return Inner.CreateParameter()
    End Function

    Private Function Translated() As SqliteCommand
        Inner.CommandText = SqlTranslation.Translate(_commandText, _connection)
        Return Inner
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return Translated().ExecuteReader(behavior)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Return Translated().ExecuteNonQuery()
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return Translated().ExecuteScalar()
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
