Namespace Data
''' <summary>
''' The manager's open transactions, by id. The id -1 (or one not open) has none, and the manager
''' then works on a connection of its own. A caller opens one with IniciarTransaccion, passes its id
''' to the manager's calls, and ends it with ConfirmarTransaccion or DeshacerTransaccion, which close
''' its connection.
''' </summary>
Public Class DBTransaction
    Private DBManager As DBManager
    Private Transacciones As New Dictionary(Of Integer, IDbTransaction)
    Private UltimoId As Integer = 0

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

    ''' <summary>
    ''' Opens a connection of its own and begins a transaction on it; returns the transaction's id.
    ''' </summary>
    Public Function IniciarTransaccion() As Integer
        Dim con As IDbConnection = DBManager.Factory.GetConnection()
        con.Open()
        UltimoId += 1
        Transacciones.Add(UltimoId, con.BeginTransaction())
        Return UltimoId
    End Function

    Public Sub ConfirmarTransaccion(ByVal intIdTransaccion As Integer)
        TerminarTransaccion(intIdTransaccion, True)
    End Sub

    Public Sub DeshacerTransaccion(ByVal intIdTransaccion As Integer)
        TerminarTransaccion(intIdTransaccion, False)
    End Sub

    ''' <summary>Commits (confirmar) or rolls back the transaction, then closes its connection.</summary>
    Private Sub TerminarTransaccion(ByVal intIdTransaccion As Integer, ByVal confirmar As Boolean)
        Dim tran As IDbTransaction = DarTransaccion(intIdTransaccion)
        Dim con As IDbConnection = tran.Connection
        Transacciones.Remove(intIdTransaccion)
        Try
            If confirmar Then tran.Commit() Else tran.Rollback()
        Finally
            con.Dispose()
        End Try
    End Sub
End Class
End Namespace
