Imports System.Configuration
Imports Cytenor.Data

''' <summary>
''' The eSFA database: a Cytenor manager whose connection string is connectionStrings "eSFA", whose
''' engine is appSettings DBEngine (MSSQL or Oracle) and whose sequence table is appSettings
''' SequenceTableName. Queries go through Cytenor, which expands #DATE_TO_STRING# and the other
''' placeholders through the engine's dialect.
''' </summary>
Public Class EsfaDBManager
    Inherits DBManager

    Protected Overrides ReadOnly Property ConnectionString() As String
        Get
            Return ConfigurationManager.ConnectionStrings("eSFA").ConnectionString
        End Get
    End Property

    Public Overrides ReadOnly Property SequenceTableName() As String
        Get
            Return ConfigurationManager.AppSettings("SequenceTableName")
        End Get
    End Property

    Protected Overrides ReadOnly Property DatabaseEngine() As DatabaseEngine
        Get
            Return CType([Enum].Parse(GetType(DatabaseEngine), ConfigurationManager.AppSettings("DBEngine"), True), DatabaseEngine)
        End Get
    End Property

    ''' <summary>
    ''' The rows of qry as a DataTable named tableName. createCommands is False at every call.
    ''' </summary>
    Public Overloads Function GetDatatable(ByVal qry As String, ByVal createCommands As Boolean, ByVal tableName As String, ByVal intIdTransaccion As Integer) As DataTable
        Dim dt As DataTable = MyBase.GetDatatable(qry, intIdTransaccion)
        dt.TableName = tableName
        Return dt
    End Function

    Public Overloads Function ExecuteNonQuery(ByVal qry As String, ByVal intIdTransaccion As Integer) As Long
        Return ExecuteSQLString(qry, intIdTransaccion)
    End Function

    ''' <summary>
    ''' The first column of the first row as text; "" when there is no row or the value is NULL.
    ''' </summary>
    Public Function GetSingleValue(ByVal qry As String) As String
        Return GetString(qry, -1)
    End Function

    ''' <summary>
    ''' The rows of a parameterised query, args given as name, value pairs ("@doc_entry", 5, ...).
    ''' </summary>
    Public Function GetRows(ByVal qry As String, ByVal tableName As String, ByVal ParamArray args() As Object) As DataTable
        Dim dt As New DataTable(tableName)
        Using cmd As IDbCommand = CreateCommand(qry, CommandType.Text, args)
            cmd.Connection.Open()
            Try
                Using reader As IDataReader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
            Finally
                cmd.Connection.Dispose()
            End Try
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Runs a parameterised statement, args given as name, value pairs, and returns the rows affected.
    ''' </summary>
    Public Function Execute(ByVal qry As String, ByVal ParamArray args() As Object) As Integer
        Using cmd As IDbCommand = CreateCommand(qry, CommandType.Text, args)
            cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                cmd.Connection.Dispose()
            End Try
        End Using
    End Function

End Class
