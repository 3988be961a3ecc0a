Imports Cytenor.Data

''' <summary>
''' A DBManager as a caller writes one. The engine is read while the base class is built, so each
''' engine is its own class; the connection string is read on use, with the data folder Folder.
''' </summary>
Public Class MssqlManager
    Inherits DBManager

    Public Folder As String

    Protected Overrides ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=" & Folder & ";Initial Catalog=cytenor"
        End Get
    End Property

    Public Overrides ReadOnly Property SequenceTableName As String
        Get
            Return "DB_SEQUENCE"
        End Get
    End Property

    Protected Overrides ReadOnly Property DatabaseEngine As DatabaseEngine
        Get
            Return DatabaseEngine.MSSQL
        End Get
    End Property

    ''' <summary>The rows of qry, and in adap the adapter with the commands that write them back.</summary>
    Public Function Editable(ByVal qry As String, ByRef adap As IDbDataAdapter) As DataSet
        Return GetDataset(qry, True, adap, -1)
    End Function
End Class

Public Class OracleManager
    Inherits MssqlManager

    Protected Overrides ReadOnly Property DatabaseEngine As DatabaseEngine
        Get
            Return DatabaseEngine.Oracle
        End Get
    End Property
End Class
