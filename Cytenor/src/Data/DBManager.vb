Imports System.Data.OleDb
Imports System.Text
Imports Cytenor.Data.DBFunctions
Imports Cytenor.Data.Dialects

Imports CarlosAg.ExcelXmlWriter

Imports Cytenor.Commons.Utilidades


Namespace Data
    ''' <summary>
    ''' Base for the database access classes. Subclasses supply the connection string, the sequence
    ''' table and the engine. This class passes every statement through the SQL dialect, runs it on
    ''' a new connection or on the one tied to a transaction id, and re-raises failures with the
    ''' method name as source. The id -1 means no transaction, and any other id is looked up in
    ''' DBTransaction through the default property ActiveConnection.
    ''' </summary>
    Public MustInherit Class DBManager

        ''' <summary>
        ''' Shared query builder; the parameterless GetDataset, GetDatatable, GetString and
        ''' ExecuteNonQuery methods run whatever text it currently produces.
        ''' </summary>
        Private _Query As QueryBuilder
        Private _Factory As DBCentinel
        Private _Transaction As DBTransaction
        ''' <summary>
        ''' Connection returned for transaction id -1; while it is Nothing, each call made with id
        ''' -1 gets and disposes its own connection.
        ''' </summary>
        Friend _ActiveConnection As IDbConnection = Nothing
        Friend SQLDialect As Dialects.IDialect
        Friend _DBFormatter As Cytenor.Data.DBFormatter
        ''' <summary>
        ''' Per-instance cache of the last value GetSequenceValue handed out for each sequence name,
        ''' used to tell whether a newly read value has moved past it.
        ''' </summary>
        Dim lsSecuencias As SortedList(Of String, Long) = New SortedList(Of String, Long)
        ''' <summary>
        ''' Dialect-transformed text of the last query run by GetDatatable; the other execution
        ''' methods don't update it.
        ''' </summary>
        Private _LastExecutedQry As String = ""

        MustOverride Protected Friend ReadOnly Property ConnectionString() As String
        ''' <summary>
        ''' Must name a table with columns name and value, because GetSequenceValue reads and
        ''' increments its rows by name.
        ''' </summary>
        MustOverride Public ReadOnly Property SequenceTableName() As String

        Protected Friend MustOverride ReadOnly Property DatabaseEngine() As DatabaseEngine

        Public Sub New()
            ' creamos todos los objetos necesarios para la operación de la aplicación
            _Query = New QueryBuilder(Me)
            _Factory = New DBCentinel(Me)
            _Transaction = New DBTransaction(Me)

            _ActiveConnection = Nothing
            ' The dialect is read from Factory, so DBCentinel has to be created above first;
            ' DBFormatter is built after this line, once the dialect is in place.
            SQLDialect = Factory.GetSQLDialect

            _DBFormatter = New Cytenor.Data.DBFormatter(Me)
        End Sub

        Public ReadOnly Property Transaction() As DBTransaction
            Get
                Return _Transaction
            End Get
        End Property

        Public ReadOnly Property Query() As Cytenor.Data.QueryBuilder
            Get
                Return _Query
            End Get
        End Property

        Friend ReadOnly Property Factory() As Cytenor.Data.DBCentinel
            Get
                Return _Factory
            End Get
        End Property

        Public ReadOnly Property Formatter() As Cytenor.Data.DBFormatter
            Get
                Return _DBFormatter
            End Get
        End Property

        Public ReadOnly Property LastExecutedQry() As String
            Get
                Return _LastExecutedQry
            End Get
        End Property

        ''' <summary>
        ''' Date and time formats are delegated to the current dialect, so they follow the engine
        ''' the subclass selects.
        ''' </summary>
        Protected Friend ReadOnly Property DateSystemFormat() As String
            Get
                Return SQLDialect.DateSystemFormat
            End Get
        End Property

        Protected Friend ReadOnly Property TimeSystemFormat() As String
            Get
                Return SQLDialect.TimeSystemFormat
            End Get
        End Property


        ''' <summary>
        ''' Hands out the next value of a named sequence. It reads value+1 on its own connection,
        ''' checks it against the cached value for the name, then raises the stored row with a
        ''' separate UPDATE on the same connection, outside any DBTransaction. Example: a stored 41
        ''' reads as 42. With no cache entry, 42 is cached, the row becomes 42 and "42" is returned.
        ''' The next call reads 43, which is above 42, so 43 is cached and returned.
        ''' </summary>
        Function GetSequenceValue(ByVal sequenceName As String) As String
            Dim sqlbuff As New System.Text.StringBuilder
            Dim strres As String
            Dim con As IDbConnection

            Dim dbCurrentID As Long

            con = Factory.GetConnection
            con.Open()
            Try
                sqlbuff.Append("SELECT value+1 FROM ")
                sqlbuff.Append(SequenceTableName)
                sqlbuff.Append(" WHERE name = '")
                ' Single quotes are doubled so the name can sit inside a SQL string literal; a
                ' name a'b is written as 'a''b'.
                sqlbuff.Append(Replace(sequenceName, "'", "''"))
                sqlbuff.Append("'")
                ' A missing row or a non-numeric value makes the scalar read or this conversion
                ' fail; the catch below releases the connection and re-raises under the source
                ' GetSequenceValue.
                dbCurrentID = Convert.ToInt64(GetStringWithoutTransaction(sqlbuff.ToString, con))
            Catch ex As Exception
                'Error al obtener el valor máximo de la tabla DB_SEQUENCE
                ' Es probable que el registro no exista por No se ha creado o por que no se ha inicializado el socio s
                con.Close()
                con.Dispose()
                Err.Raise(Err.Number, "GetSequenceValue", ex.Message)
            End Try

            Try
                'Verify If sortedList has the proper sequence
                If lsSecuencias.ContainsKey(sequenceName) = True Then
                    If Not (dbCurrentID > (lsSecuencias.Item(sequenceName))) Then
                        'void Sorted List
                        con.Close()
                        con.Dispose()
                        Return GetSequenceValue(sequenceName)
                    Else
                        If Not (dbCurrentID > lsSecuencias.Item(sequenceName)) Then
                            'void Sorted List
                            con.Close()
                            con.Dispose()
                            Return GetSequenceValue(sequenceName)
                        Else
                            If (dbCurrentID = lsSecuencias.Item(sequenceName)) Then
                                'void Sorted List
                                con.Close()
                                con.Dispose()
                                Return GetSequenceValue(sequenceName)
                            Else
                                ' Actualizar las secuencia de sorted list
                                lsSecuencias(sequenceName) = dbCurrentID
                            End If

                        End If
                    End If
                Else
                    ' First use of this name in this instance: the read value becomes the cache
                    ' entry.
                    Try
                        If (lsSecuencias.ContainsKey(sequenceName) = False) Then
                            lsSecuencias.Add(sequenceName, dbCurrentID)
                        End If
                    Catch ex As Exception
                        ' A failure while caching also releases the connection and starts over
                        ' with a new read.
                        Dim msg As Exception = ex
                        ' Error al obtbener el valor
                        con.Close()
                        con.Dispose()
                        Return GetSequenceValue(sequenceName)
                    End Try
                End If
            Catch ex As Exception
                Dim msg As Exception = ex
                con.Close()
                con.Dispose()
                Return GetSequenceValue(sequenceName)
            End Try

            ' The buffer is reused for the UPDATE; the connection opened above is still open here
            ' and is closed only after the increment.
            sqlbuff.Length = 0
            sqlbuff.Append("UPDATE ")
            sqlbuff.Append(SequenceTableName)
            sqlbuff.Append(" SET value = value+1  WHERE name = '")
            sqlbuff.Append(Replace(sequenceName, "'", "''"))
            sqlbuff.Append("'")

            ExecuteWithoutTransaction(sqlbuff.ToString, con)

            con.Close()
            con.Dispose()

            ' The value returned is the one read before the UPDATE, so it equals the stored value
            ' once the increment has run.
            Return dbCurrentID.ToString
        End Function

        'realiza una consulta SQL y devuelve un DataSet
        Public Function GetDataset(Optional ByVal intIdTransaccion As Integer = -1) As DataSet
            ' These parameterless overloads execute the text currently built in Query, so the
            ' caller composes the statement through Query first and passes a transaction id, or -1
            ' for none.
            Return GetDataset(Query.GetQueryString(), intIdTransaccion)
        End Function

        'realiza una consulta SQL y devuelve un DataTable
        Public Function GetDatatable(Optional ByVal intIdTransaccion As Integer = -1) As DataTable
            Return GetDatatable(Query.GetQueryString(), intIdTransaccion)
        End Function

        'realiza una consulta SQL que devuelve un solo valor
        Public Function GetString(Optional ByVal intIdTransaccion As Integer = -1) As String
            Return GetString(Query.GetQueryString, intIdTransaccion)
        End Function

        Public Function GetTableSchema(ByVal tableName As String, Optional ByVal intIdTransaccion As Integer = -1) As DataTable
            ' Adds the table and a condition comparing 1 with 0 to the shared builder, so the
            ' result carries the table's columns but no rows.
            Query.From(tableName)
            Query.Where("1", Cytenor.Data.QueryBuilder.RelOps.Equals, "0")

            Return Me.GetDatatable(intIdTransaccion)
        End Function

        'realiza una operación de manipulación de la base de datos
        'inserción, eliminación o actualización
        Public Function ExecuteNonQuery(Optional ByVal intIdTransaccion As Integer = -1) As Long
            Return ExecuteSQLString(Query.GetQueryString(), intIdTransaccion)
        End Function

        Protected Function GetDataset(ByVal qry As String, Optional ByVal intIdTransaccion As Integer = -1) As DataSet
            ' Setting the thread culture here also affects how numbers and dates are parsed and
            ' formatted on this thread after the call returns.
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-GT")
            Dim ds As DataSet = New DataSet
            ' The table can be added here only because GetDatatable detaches it from its own
            ' DataSet first; a DataTable can belong to one DataSet at a time.
            ds.Tables.Add(GetDatatable(qry, intIdTransaccion))
            Return ds
        End Function

        ''' <summary>
        ''' Fills a temporary DataSet through an adapter from Factory and returns its first table.
        ''' Without a connection for the id, a new one is taken and disposed in Finally; otherwise
        ''' the transaction's connection is used and left open.
        ''' </summary>
        Protected Function GetDatatable(ByVal qry As String, Optional ByVal intIdTransaccion As Integer = -1) As DataTable
            Dim daResultSet As IDbDataAdapter = Nothing
            Dim con As IDbConnection = Nothing

            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-GT")

            Try
                ' The dialect rewrites the text before it is stored and run, so LastExecutedQry
                ' shows the engine-specific form.
                qry = SQLDialect.Transform(qry)
                _LastExecutedQry = qry
                ' Me(id) reads the default property ActiveConnection; Nothing means this call owns
                ' the connection it uses.
                If Me(intIdTransaccion) Is Nothing Then
                    con = Factory.GetConnection()
                Else
                    con = Me(intIdTransaccion)
                End If

                ' The connection is not opened here; opening it is left to the adapter's Fill.
                daResultSet = Factory.GetDataAdapter(qry, con)
                daResultSet.SelectCommand.Transaction = Transaction.DarTransaccion(intIdTransaccion)
                ' Allows a slow select 120 seconds before the command gives up.
                daResultSet.SelectCommand.CommandTimeout = 120

                Dim qResult As New DataSet
                ' MissingSchemaAction.Add lets Fill create the columns from the result, since the
                ' DataSet starts empty.
                daResultSet.MissingSchemaAction = MissingSchemaAction.Add
                daResultSet.Fill(qResult)

                Dim dt As DataTable = qResult.Tables(0)
                ' Detaching the table lets callers place it in another DataSet, as GetDataset
                ' does.
                qResult.Tables.Remove(qResult.Tables(0))

                Return dt
            Catch e As Exception
                Err.Raise(Err.Number, "GetDataTable", e.Message)
            Finally
                ' Only a connection this call created is disposed; a transaction's connection must
                ' stay open for its later statements.
                If Me(intIdTransaccion) Is Nothing Then
                    con.Dispose() 'Se cierra la conexion si es generada dentro de la transacción
                End If
                daResultSet = Nothing
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Metodo para importar informacion de planillas
        ''' </summary>
        Protected Function GetDatasetParaImportXML(ByVal qry As String, _
                                                   ByVal blnCrearComandos As Boolean, _
                                                   ByRef adap As IDbDataAdapter, _
                                                   ByVal intIdTransaccion As Integer, _
                                                   ByRef connection As IDbConnection) As DataSet
            Dim cmdBuilder As Common.DbCommandBuilder

            ' The adapter and the connection go back to the caller through the ByRef parameters,
            ' and nothing here disposes the connection; import_file keeps it for its later Update
            ' and releases it itself.
            adap = Nothing
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-GT")
            Try
                qry = SQLDialect.Transform(qry)

                If Me(intIdTransaccion) Is Nothing Then
                    connection = Factory.GetConnection()
                Else
                    connection = Me(intIdTransaccion)
                End If
                adap = Factory.GetDataAdapter(qry, connection)

                'Aqui se pone el nombre de la tabla
                adap.TableMappings.Add("Table", "T_CUSTOMERS_X_T_ROUTE")

                ' The command builder derives insert, update and delete commands from the select,
                ' which needs the selected columns to include the table's primary key.
                cmdBuilder = Factory.GetCommandBuilder(adap)

                Dim qResult As New DataSet
                adap.MissingSchemaAction = MissingSchemaAction.Add

                adap.Fill(qResult)

                ' Commands are generated only on request; with blnCrearComandos False the adapter
                ' is only used to fill.
                If blnCrearComandos Then
                    adap.UpdateCommand = cmdBuilder.GetUpdateCommand()
                    adap.InsertCommand = cmdBuilder.GetInsertCommand()
                    adap.DeleteCommand = cmdBuilder.GetDeleteCommand()
                End If

                Return qResult
            Catch e As Exception
                Err.Raise(Err.Number, "GetDataTable", e.Message)
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Works like the import variant but has no fixed table mapping and returns no connection;
        ''' a connection created here is disposed in Finally.
        ''' </summary>
        Protected Function GetDataset(ByVal qry As String, ByVal blnCrearComandos As Boolean, ByRef adap As IDbDataAdapter, ByVal intIdTransaccion As Integer) As DataSet
            Dim cmdBuilder As Common.DbCommandBuilder
            Dim con As IDbConnection = Nothing

            adap = Nothing
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-GT")

            Try
                qry = SQLDialect.Transform(qry)

                If Me(intIdTransaccion) Is Nothing Then
                    con = Factory.GetConnection()
                Else
                    con = Me(intIdTransaccion)
                End If
                adap = Factory.GetDataAdapter(qry, con)

                cmdBuilder = Factory.GetCommandBuilder(adap)

                Dim qResult As New DataSet
                adap.MissingSchemaAction = MissingSchemaAction.Add

                adap.Fill(qResult)

                If blnCrearComandos Then
                    adap.UpdateCommand = cmdBuilder.GetUpdateCommand()
                    adap.InsertCommand = cmdBuilder.GetInsertCommand()
                    adap.DeleteCommand = cmdBuilder.GetDeleteCommand()
                End If

                Return qResult
            Catch e As Exception
                Err.Raise(Err.Number, "GetDataTable", e.Message)
            Finally
                If Me(intIdTransaccion) Is Nothing Then
                    con.Dispose() 'Se cierra la conexion si es generada dentro de la transacción
                End If
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns the first column of the first row as text, or "" for a database NULL. Unlike the
        ''' adapter-based methods, it opens a new connection itself, because ExecuteScalar needs an
        ''' open one.
        ''' </summary>
        Protected Function GetString(ByVal qry As String, Optional ByVal intIdTransaccion As Integer = -1) As String
            Dim Comand As IDbCommand = Nothing
            Dim con As IDbConnection = Nothing

            Try
                qry = SQLDialect.Transform(qry)
                If Me(intIdTransaccion) Is Nothing Then
                    con = Factory.GetConnection()
                    con.Open()
                Else
                    con = Me(intIdTransaccion)
                End If

                Comand = Factory.GetCommand(qry, con)
                ' Attaches whatever transaction DBTransaction holds for the id, so the command
                ' runs inside it when one is active.
                Comand.Transaction = Transaction.DarTransaccion(intIdTransaccion)

                Dim d As Object = Comand.ExecuteScalar()

                If d Is DBNull.Value Then
                    Return ""
                Else
                    Return Convert.ToString(d)
                End If

            Catch e As Exception
                Err.Raise(Err.Number, "GetString", e.Message)
            Finally
                If Me(intIdTransaccion) Is Nothing Then
                    con.Close() 'Se cierra la conexio sin estár generada dentro de la transacción
                    con.Dispose()
                End If
                Comand.Dispose()
            End Try
            Return ""
        End Function


        ''' <summary>
        ''' Runs a scalar on a connection the caller has already opened and still owns. No
        ''' transaction is attached and only the command is disposed; GetSequenceValue uses it for
        ''' its read step.
        ''' </summary>
        Protected Function GetStringWithoutTransaction(ByVal qry As String, ByVal conn As IDbConnection) As String
            Dim Comand As IDbCommand = Nothing
            Try
                qry = SQLDialect.Transform(qry)
                Comand = Factory.GetCommand(qry, conn)
                Dim d As Object = Comand.ExecuteScalar()
                If d Is DBNull.Value Then
                    Return ""
                Else
                    Return d.ToString()
                End If
            Catch e As Exception
                Err.Raise(Err.Number, "GetString", e.Message)
            Finally
                Comand.Dispose()
            End Try
            Return ""
        End Function

        ''' <summary>
        ''' Counterpart for non-queries on a caller-owned open connection; returns the affected row
        ''' count, and errors are raised under the source name ExecuteSQLString.
        ''' </summary>
        Protected Function ExecuteWithoutTransaction(ByVal qry As String, ByVal conn As IDbConnection) As Long
            Dim Comand As IDbCommand = Nothing
            Try
                qry = SQLDialect.Transform(qry)
                Comand = Factory.GetCommand(qry, conn)
                Return Comand.ExecuteNonQuery()
            Catch e As Exception
                Err.Raise(Err.Number, "ExecuteSQLString", e.Message)
            Finally
                Comand.Dispose()
            End Try
            Return -1
        End Function

        ''' <summary>
        ''' Runs an insert, update or delete and returns the affected row count; like GetString, it
        ''' opens and closes its own connection when the id has no transaction connection.
        ''' </summary>
        Protected Function ExecuteSQLString(ByVal qry As String, Optional ByVal intIdTransaccion As Integer = -1) As Long
            Dim Comand As IDbCommand = Nothing
            Dim con As IDbConnection = Nothing

            Try
                qry = SQLDialect.Transform(qry)
                If Me(intIdTransaccion) Is Nothing Then
                    con = Factory.GetConnection()
                    con.Open()
                Else
                    con = Me(intIdTransaccion)
                End If

                Comand = Factory.GetCommand(qry, con)
                Comand.Transaction = Transaction.DarTransaccion(intIdTransaccion)

                Return Comand.ExecuteNonQuery()

            Catch e As Exception
                Err.Raise(Err.Number, "ExecuteSQLString", e.Message)
            Finally
                If Me(intIdTransaccion) Is Nothing Then
                    con.Close() 'Se cierra la conexio si hubo conexión generada
                    con.Dispose()
                End If
                Comand.Dispose()
            End Try
            Return -1
        End Function

        ''' <summary>
        ''' Writes the pending changes in dt back to the database. The select text only lets the
        ''' command builder generate delete, insert and update commands, each bound to the id's
        ''' transaction. The result is the number of rows the adapter wrote.
        ''' </summary>
        Public Function Update(ByVal selectQuery As String, ByVal dt As DataTable, Optional ByVal intIdTransaccion As Integer = -1) As Integer
            Dim daResultSet As IDbDataAdapter = Nothing
            Dim cmd As Common.DbCommandBuilder = Nothing
            Dim con As IDbConnection = Nothing

            Dim qResult As DataSet
            Dim rows As Integer
            Dim tName As String

            Try
                selectQuery = SQLDialect.Transform(selectQuery)
                System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-GT")

                If Me(intIdTransaccion) Is Nothing Then
                    con = Factory.GetConnection()
                Else
                    con = Me(intIdTransaccion)
                End If

                daResultSet = Factory.GetDataAdapter(selectQuery, con)
                cmd = Factory.GetCommandBuilder(daResultSet)

                daResultSet.DeleteCommand = cmd.GetDeleteCommand
                daResultSet.DeleteCommand.Transaction = Transaction.DarTransaccion(intIdTransaccion)

                daResultSet.InsertCommand = cmd.GetInsertCommand
                daResultSet.InsertCommand.Transaction = Transaction.DarTransaccion(intIdTransaccion)

                daResultSet.UpdateCommand = cmd.GetUpdateCommand
                daResultSet.UpdateCommand.Transaction = Transaction.DarTransaccion(intIdTransaccion)

                qResult = New DataSet
                ' dt is wrapped in a new DataSet because the adapter's Update takes a DataSet, and
                ' Tables.Add throws if dt already belongs to another DataSet.
                qResult.Tables.Add(dt)

                tName = dt.TableName
                ' Update on a DataSet looks for the source table named "Table", so dt is renamed
                ' only for the call; a table named Clientes is "Table" during the update and
                ' Clientes again afterwards.
                dt.TableName = "Table"
                rows = daResultSet.Update(qResult)
                dt.TableName = tName
                Return rows
            Catch e As System.Exception
                Dim msg As Exception = e
                Err.Raise(Err.Number, "Update", msg.Message)
            Finally
                If Me(intIdTransaccion) Is Nothing Then
                    con.Dispose() 'Se cierra la conexio si se generó una nueva conexión
                End If
                daResultSet = Nothing
                cmd.Dispose()
            End Try
            Return 0
        End Function

        'método que devuelve un DataSet con el contenido del procedimiento almacenado
        'paramétrico cuyo nombre se da como primer parámetro.
        'los argumentos siguientes al nombre de procedimiento se interpretan como parámetros
        'del procedimiento.
        Protected Function ExecDataSetProc(ByVal qry As String, ByVal ParamArray args() As Object) As DataSet

            'se crea el comando y se le asigna la cadena SQL
            Using comm As IDbCommand = CreateCommand(qry, CommandType.StoredProcedure, args)
                ' The command from CreateCommand carries a connection that has not been opened;
                ' the adapter fills a new DataSet with the procedure's results, and the Using
                ' block disposes the command.
                Dim da As IDbDataAdapter
                da = Factory.GetDataAdapter(comm)
                Dim ds As New DataSet
                da.Fill(ds)
                Return ds
            End Using
        End Function

        'devuelve un DbCommand genérico, listo para su ejecución y con los paráemtros de la llamada
        'ya incluidos. comm necesita ser inicializado previamente con los parámetros del comando
        'a crear, de manera que los nombres terminen en 1,2,3 ..., etc y se asume que son argumentos
        'que se pasan por referencia. El argumento type indica si del comando de base de datos que
        'va a ser creado.
        Public Function CreateCommand(ByVal qry As String, ByVal type As CommandType, ByVal ParamArray args() As Object) As IDbCommand

            Dim conn As IDbConnection = Nothing
            ' The connection is taken from Factory but not opened; whoever executes the command
            ' has to open it.
            conn = Factory.GetConnection


            'creamos el comando con la conexión y la cadena de consulta suministradas
            Dim comm As IDbCommand = Factory.GetCommand(qry, conn)

            comm.CommandType = type 'con parámetros, indicamos que es procedimiento almacenado

            'ahora, añadimos cada uno de los parámetros manualmente o mediante llamada a Refresh de
            'acuerdo al tipo de link utlizado para la conexión a la base de datos
            For idx As Integer = 0 To args.Length - 1

                ' A String in the last position has no value after it, so it falls through to the
                ' checks below and ends in the ArgumentException.
                If TypeOf args(idx) Is String AndAlso idx < (args.Length - 1) Then
                    'se ha encontrado un tipo String. Si es el último elemento de args el error
                    'que se producirá no será detectado, por lo que nos aseguramos punto que
                    'si sólo queda un value en args no va a ser considerado un String
                    Dim param As IDataParameter = Factory.GetDataParameter()
                    param.ParameterName = CType(args(idx), String)
                    ' Interlocked.Increment moves the loop index onto the value and returns it, so
                    ' the value is consumed here and the For step moves past it; a String taken
                    ' this way is a value, not a name.
                    param.Value = args(System.Threading.Interlocked.Increment(idx))
                    comm.Parameters.Add(param)
                ElseIf TypeOf args(idx) Is IDataParameter Then
                    comm.Parameters.Add(CType(args(idx), IDataParameter))
                Else
                    Throw New ArgumentException _
                        ("Invalid number or type of arguments supplied")
                End If

            Next

            Return comm
        End Function

        ''' <summary>
        ''' Reads column metadata with a query that returns no rows (where 1=2), giving one schema
        ''' row per column with ColumnName and DataType. It then adds PrimaryKey and NotNull text
        ''' columns, defaulting to "0", for get_table_rows to fill in.
        ''' </summary>
        Private Function get_schema_table(ByVal str_table_name As String) As DataTable

            Dim cmd As IDbCommand = Factory.GetCommand()
            Dim i_dtr As IDataReader
            Dim co_table As DataTable
            Dim co_column As DataColumn

            cmd.Connection = _Factory.GetConnection
            cmd.Connection.Open()
            cmd.CommandText = "Select * from " & str_table_name & " where 1=2 "
            i_dtr = cmd.ExecuteReader
            co_table = i_dtr.GetSchemaTable
            cmd.Connection.Close()
            co_column = New DataColumn("PrimaryKey", System.Type.GetType("System.String"))
            co_column.AllowDBNull = False
            co_column.DefaultValue = "0"
            co_table.Columns.Add(co_column)

            co_column = New DataColumn("NotNull", System.Type.GetType("System.String"))
            co_column.AllowDBNull = False
            co_column.DefaultValue = "0"
            co_table.Columns.Add(co_column)
            Return co_table

        End Function


        ''' <summary>
        ''' Builds the per-column description that import_file works from. PrimaryKey becomes "1"
        ''' for the key columns FillSchema reports, and NotNull becomes "1" when a column rejects
        ''' nulls or has a default value.
        ''' </summary>
        Private Function get_table_rows(ByVal str_table_name As String, ByVal intIdTransaccion As Integer) As DataRow()

            Dim i_con As IDbConnection
            Dim adapter As IDbDataAdapter
            Dim ds_info As New DataSet(str_table_name)
            Dim co_schema_table As DataTable
            Dim i As Integer
            Dim co_primary_key As DataColumn
            Dim co_row As DataRow

            If Me(intIdTransaccion) Is Nothing Then
                i_con = Factory.GetConnection()
            Else
                i_con = Me(intIdTransaccion)
            End If

            adapter = Factory.GetDataAdapter(" Select * from " & str_table_name & " where 1=2 ", i_con)
            co_schema_table = get_schema_table(str_table_name)
            i_con.Open()
            ' FillSchema with SchemaType.Source brings in the primary key, which Fill alone does
            ' not set.
            adapter.FillSchema(ds_info, SchemaType.Source)
            adapter.Fill(ds_info)
            If Me(intIdTransaccion) Is Nothing Then
                i_con.Dispose() 'Se cierra la conexion si se generó una nueva conexión
            End If

            For Each co_primary_key In ds_info.Tables(0).PrimaryKey
                For Each co_row In co_schema_table.Rows

                    If co_row("ColumnName").ToString = co_primary_key.ColumnName Then
                        co_row("PrimaryKey") = "1"
                    End If

                Next
            Next

            i = 0
            ' Schema rows and DataTable columns are matched by position, so both must list the
            ' columns in the same order for each NotNull flag to land on the right row.
            For Each co_col As DataColumn In ds_info.Tables(0).Columns
                If co_col.AllowDBNull Then
                    If IsDBNull(co_col.DefaultValue) Then
                        co_schema_table.Rows(i)("NotNull") = "0"
                    Else
                        co_schema_table.Rows(i)("NotNull") = "1"
                    End If
                Else
                    co_schema_table.Rows(i)("NotNull") = "1"
                End If

                i += 1
            Next

            ' Select with no filter returns every schema row as an array, in column order.
            Return co_schema_table.Select()
        End Function

        'Método para saber si un campo es autoincremental
        'Se puede onbtener en las tablas DB_CONTROL o en el relacionado con la aplicacion
        Private Function AutoInc(ByVal str_colum_name As String, ByVal str_table_name As String) As String
            Return "0"
        End Function

        ''' <summary>
        ''' Método para importar / actualizar datos desde emxel hacia el sistema
        ''' </summary>
        ''' <param name="str_file_name">nombre del documento excel</param>
        ''' <param name="str_table_name">Nombre de la tabla</param>
        Public Overridable Function import_file(ByVal str_file_name As String, ByVal str_table_name As String) As String
            ' Imports the first worksheet of the workbook into the table. Row 0 is a header, and
            ' each later row's cells are matched to the table's columns by position. Existing rows
            ' found by their key values are updated or deleted, missing ones are inserted, and one
            ' adapter Update writes them all. The result is "MSG|..." on success or "ERR|" plus
            ' the error text.
            Dim ObjWbk As Workbook = New Workbook
            Dim row As WorksheetRow
            Dim str_pre_select() As String
            Dim an_row() As DataRow
            Dim _row As DataRow
            Dim _string As String = ""
            Dim _counter As Integer = 0
            ' Grows into the WHERE clause of the load query; the header pass closes this opening
            ' group, and each data row adds " or ( key = value and ... ) ".
            Dim str_query As String = " where ( 1 =1 "
            Dim int_row As Integer = 0
            Dim i_con As IDbConnection = Nothing

            Try
                System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-GT")
                ObjWbk.Load(str_file_name)

                an_row = get_table_rows(str_table_name, -1)

                ' One filter slot per sheet row, indexed by row number; slot 0, for the header,
                ' stays empty.
                ReDim str_pre_select(ObjWbk.Worksheets(0).Table.Rows.Count)

                For Each row In ObjWbk.Worksheets(0).Table.Rows
                    If int_row > 0 Then

                        str_query = str_query & " or ( "
                        For Each _row In an_row
                            If _row("PrimaryKey").ToString = "1" Then
                                ' Key values are written according to the column's type: decimals
                                ' and dates are checked by numeric_text and date_text and passed
                                ' through Formatter, and any other type is quoted with its single
                                ' quotes doubled.
                                Select Case CType(_row("DataType"), Type).Name
                                    Case "Decimal"
                                        Dim str_numeric As String = numeric_text(row.Cells(_counter).Data.Text)
                                        str_query = str_query & _string & Formatter.FormatNumeric(_row("ColumnName").ToString) & _
                                                            "=" & Formatter.FormatNumeric(str_numeric)

                                        str_pre_select(int_row) += _string & _row("ColumnName").ToString & " = " & str_numeric
                                    Case "DateTime"
                                        Dim str_date As String = date_text(row.Cells(_counter).Data.Text)
                                        str_query = str_query & _string & Formatter.FormatDate(_row("ColumnName").ToString) & _
                                                            "=" & Formatter.FormatDate(str_date)

                                        ' This second filter uses DataTable.Select syntax, so
                                        ' dates go between # signs in the sortable
                                        ' yyyy-MM-ddTHH:mm:ss form.
                                        str_pre_select(int_row) += _string & _row("ColumnName").ToString & " = #" & CDate(str_date).ToString("s") & "#"
                                    Case Else
                                        str_query = str_query & _string & _row("ColumnName").ToString & " = '" & Replace(row.Cells(_counter).Data.Text, "'", "''") & "'"
                                        str_pre_select(int_row) += _string & _row("ColumnName").ToString & " = '" & Replace(row.Cells(_counter).Data.Text, "'", "''") & "'"
                                End Select
                                ' After the first key column, each further key comparison is
                                ' joined with " and ".
                                _string = " and "
                            End If
                            _counter += 1
                        Next
                    End If
                    int_row += 1
                    ' Per-row reset: the cell index restarts at 0 and the joiner is cleared before
                    ' the next sheet row.
                    _counter = 0
                    str_query = str_query & " ) "

                    _string = ""
                Next

                Dim i_da As IDbDataAdapter = Nothing
                Dim i_ds As DataSet
                Dim rows() As DataRow
                Dim _datarow As DataRow
                Dim int_count As Integer
                Dim bl_new_row As Boolean
                ' Loads the candidate rows together with generated insert, update and delete
                ' commands; i_con receives the connection so Finally can dispose it.
                i_ds = GetDatasetParaImportXML("Select *  from " & str_table_name & str_query, True, i_da, -1, i_con)
                i_ds.Tables(0).TableName = str_table_name
                ' The DataSet table and the adapter's mapping are both renamed to the real table
                ' name, so the Update below still pairs them after the switch from the fixed
                ' mapping name.
                CType(i_da.TableMappings("Table"), ITableMapping).DataSetTable = str_table_name
                int_row = 0
                _counter = 0
                int_count = i_ds.Tables(0).Columns.Count
                bl_new_row = False
                For Each row In ObjWbk.Worksheets(0).Table.Rows
                    If int_row > 0 Then
                        ' Finds the loaded rows with the same key values as this sheet row;
                        ' finding none marks the row as new.
                        rows = i_ds.Tables(0).Select(str_pre_select(int_row))
                        _datarow = i_ds.Tables(0).NewRow
                        bl_new_row = rows.Length = 0

                        For Each _row In an_row
                            ' For a column named PASSWORD, in any letter case, the cell text is
                            ' replaced by the result of Helper.Encrypt before the value is used.
                            If CType(_row("ColumnName"), String).ToUpper = "PASSWORD" Then
                                row.Cells(_counter).Data.Text = Helper.Encrypt(row.Cells(_counter).Data.Text)
                            End If

                            'Se le evalua para ver si es la primera vez que se va a crear el registro
                            If bl_new_row Then
                                If AutoInc(_row("ColumnName").ToString, str_table_name) = "1" Then
                                    _datarow(_row("ColumnName").ToString) = Me.GetSequenceValue("S_" & str_table_name.Substring(2))
                                Else
                                    'Esdecr no es sequence
                                    _datarow(_row("ColumnName").ToString) = convert_dbvalue(row.Cells(_counter).Data.Text)
                                End If
                            Else
                                ' For an existing row, the cell at the loaded table's last column
                                ' position acts as a flag: "0" copies each cell into the first
                                ' matching row, and any other text deletes that row and skips its
                                ' remaining cells. A row ending in "0" updates; one ending in "1"
                                ' deletes.
                                If row.Cells(int_count - 1).Data.Text = "0" Then
                                    rows(0)(_row("ColumnName").ToString) = convert_dbvalue(row.Cells(_counter).Data.Text)
                                Else
                                    rows(0).Delete()
                                    Exit For
                                End If
                            End If
                            _counter += 1
                        Next
                        If bl_new_row Then
                            ' A new row is added only after every cell has been copied into it, so
                            ' it enters the table complete.
                            i_ds.Tables(0).Rows.Add(_datarow)
                        End If
                    End If
                    _counter = 0
                    int_row += 1
                Next

                ' One Update sends all inserts, updates and deletes through the commands built in
                ' GetDatasetParaImportXML; AcceptChanges then marks every row as unchanged.
                i_da.Update(i_ds)
                i_ds.Tables(0).AcceptChanges()
                Return "MSG|Proceso Exitoso"
            Catch e As Exception
                ' Errors are returned as text rather than raised, so callers have to check for the
                ' "ERR|" prefix.
                Return "ERR|" & e.Message
            Finally
                ' The connection from GetDatasetParaImportXML is disposed only when no active
                ' connection is set for id -1 and a connection was actually obtained.
                If Me(-1) Is Nothing AndAlso i_con IsNot Nothing Then
                    i_con.Dispose() 'Se cierra la conexio si hubo conexión generada
                End If
            End Try
        End Function

        ''' <summary>
        ''' Checks that the text parses as a decimal under the current thread culture, with
        ''' thousands separators allowed, and returns it unchanged; invalid text raises
        ''' ArgumentException, which import_file reports as "ERR|".
        ''' </summary>
        Private Function numeric_text(ByVal str_value As String) As String
            Dim dec_value As Decimal
            If Not Decimal.TryParse(str_value, System.Globalization.NumberStyles.Float Or System.Globalization.NumberStyles.AllowThousands, _
                                    System.Globalization.CultureInfo.CurrentCulture, dec_value) Then
                Throw New ArgumentException("Invalid numeric value: " & str_value)
            End If
            Return str_value
        End Function

        ''' <summary>
        ''' Same check for dates under the current culture; the original text is returned, so
        ''' formatting is left to the caller.
        ''' </summary>
        Private Function date_text(ByVal str_value As String) As String
            Dim dt_value As DateTime
            If Not DateTime.TryParse(str_value, System.Globalization.CultureInfo.CurrentCulture, _
                                     System.Globalization.DateTimeStyles.None, dt_value) Then
                Throw New ArgumentException("Invalid date value: " & str_value)
            End If
            Return str_value
        End Function

        ''' <summary>
        ''' Maps Nothing, or the literal NULL with surrounding spaces ignored, to DBNull; any other
        ''' text is returned as is and untrimmed. The check is case-sensitive: " NULL " becomes
        ''' DBNull, while "null" stays "null".
        ''' </summary>
        Private Function convert_dbvalue(ByRef str_value As String) As Object
            If str_value Is Nothing Then
                Return System.DBNull.Value
            ElseIf str_value.Trim.Equals("NULL") Then
                Return System.DBNull.Value
            Else
                Return str_value
            End If
        End Function

        ''' <summary>
        ''' Default property, so Me(id) inside this class reads it: -1 gives _ActiveConnection, and
        ''' any other id gives the connection DBTransaction keeps for that transaction.
        ''' </summary>
        Default Public ReadOnly Property ActiveConnection(ByVal intIdTransaccion As Integer) As IDbConnection
            Get
                If intIdTransaccion = -1 Then
                    Return _ActiveConnection
                Else
                    Return Transaction.DarConexion(intIdTransaccion)
                End If
            End Get
        End Property

    End Class

End Namespace
