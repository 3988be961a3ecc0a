Namespace Data
''' <summary>
''' The manager's open transactions, by id. The id -1 (or one not open) has none, and the manager
''' then works on a connection of its own.
''' </summary>
Public Class DBTransaction
    Private DBManager As DBManager
    Private Transacciones As New Dictionary(Of Integer, IDbTransaction)

    Public Sub New(ByVal manager As DBManager)
        Me.DBManager = manager
    End Sub

    Public Function DarTransaccion(ByVal intIdTransaccion As Integer) As IDbTransaction
        If Transacciones.ContainsKey(intIdTransaccion) Then
            Return Transacciones(intIdTransaccion)
        End If
        Return Nothing
    End Function

    Public Function DarConexion(ByVal intIdTransaccion As Integer) As IDbConnection
        Dim tran As IDbTransaction = DarTransaccion(intIdTransaccion)
        If tran Is Nothing Then
            Return Nothing
        End If
        Return tran.Connection
    End Function
End Class
End Namespace
