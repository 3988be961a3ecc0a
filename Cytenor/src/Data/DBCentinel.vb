Namespace Data
''' <summary>
''' The manager's factory: its dialect and the ADO.NET objects of its provider. The provider is the
''' one registered under the appSettings key DbProviderInvariantName; without it, System.Data.SqlClient
''' for MSSQL and System.Data.OracleClient for Oracle. It is looked up on first use, so a manager can
''' build SQL without reaching any database.
''' </summary>
Public Class DBCentinel
    Private DBManager As DBManager
    Private _ProviderFactory As Common.DbProviderFactory

    Public Sub New(ByVal manager As DBManager)
        Me.DBManager = manager
    End Sub

    Private ReadOnly Property ProviderFactory() As Common.DbProviderFactory
        Get
            If _ProviderFactory Is Nothing Then
                Dim invariantName As String = System.Configuration.ConfigurationManager.AppSettings("DbProviderInvariantName")
                If String.IsNullOrEmpty(invariantName) Then
                    If DBManager.DatabaseEngine = DatabaseEngine.Oracle Then
                        invariantName = "System.Data.OracleClient"
                    Else
                        invariantName = "System.Data.SqlClient"
                    End If
                End If
                _ProviderFactory = Common.DbProviderFactories.GetFactory(invariantName)
            End If
            Return _ProviderFactory
        End Get
    End Property

    Public Function GetSQLDialect() As Dialects.IDialect
        Select Case DBManager.DatabaseEngine
            Case DatabaseEngine.Oracle
                Return New Dialects.Oracle
            Case Else
                Return New Dialects.MSSQL
        End Select
    End Function

    Public Function GetConnection() As IDbConnection
        Dim con As IDbConnection = ProviderFactory.CreateConnection()
        con.ConnectionString = DBManager.ConnectionString
        Return con
    End Function

    Public Function GetCommand() As IDbCommand
        Return ProviderFactory.CreateCommand()
    End Function

    Public Function GetCommand(ByVal qry As String, ByVal con As IDbConnection) As IDbCommand
        Dim cmd As IDbCommand = GetCommand()
        cmd.CommandText = qry
        cmd.Connection = con
        Return cmd
    End Function

    Public Function GetDataAdapter(ByVal qry As String, ByVal con As IDbConnection) As IDbDataAdapter
        Return GetDataAdapter(GetCommand(qry, con))
    End Function

    Public Function GetDataAdapter(ByVal cmd As IDbCommand) As IDbDataAdapter
        Dim adapter As IDbDataAdapter = ProviderFactory.CreateDataAdapter()
        adapter.SelectCommand = cmd
        Return adapter
    End Function

    ''' <summary>
    ''' Builds the INSERT, UPDATE and DELETE commands of the adapter's SELECT.
    ''' </summary>
    Public Function GetCommandBuilder(ByVal adapter As IDbDataAdapter) As Common.DbCommandBuilder
        Dim builder As Common.DbCommandBuilder = ProviderFactory.CreateCommandBuilder()
        builder.DataAdapter = CType(adapter, Common.DbDataAdapter)
        Return builder
    End Function

    Public Function GetDataParameter() As IDataParameter
        Return ProviderFactory.CreateParameter()
    End Function
End Class
End Namespace
