Imports Cytenor.Data
Imports Xunit
Imports R = Cytenor.Data.QueryBuilder.RelOps

''' <summary>
''' DBManager on the SQL Server stand-in (App.config registers it and names it in
''' DbProviderInvariantName); each test gets its own database in a new temp folder.
''' </summary>
Public Class DBManagerTests
    Implements IDisposable

    Private ReadOnly m As MssqlManager
    ''' <summary>
    ''' The "N" format gives the GUID as 32 hex digits with no dashes, so each test instance gets a
    ''' folder name of its own under the temp path.
    ''' </summary>
    Private ReadOnly folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "cytenor-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts from a freshly recreated
        ' cytenor.db seeded by cytenor.sql and cannot see another test's writes.
        SqlServerStandIn.Scripts.CreateDatabase(folder, "cytenor", System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "cytenor.sql"))
        ' The manager is given the same temp folder the database was just created in.
        m = New MssqlManager With {.Folder = folder}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The delete is recursive, so it removes the database file and any workbook a test wrote
        ' into the folder.
        System.IO.Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Uses no transaction id, so it shows only rows that are committed or were written outside a
    ''' transaction.
    ''' </summary>
    Private Function Names() As String
        m.Query.Select("NAME").From("T_USER").OrderBy("ID")
        Return String.Join(",", m.GetDatatable().AsEnumerable().Select(Function(r) Convert.ToString(r("NAME"))))
    End Function

    <Fact>
    Public Sub Built_queries_read_and_write()
        ' Adds a third user, cy, with ID 3 and PRICE 3; the next statement then updates ID 2. The
        ' apostrophe in o'bob has to survive quoting on the way to the database and back.
        m.Query.From("T_USER").Insert("ID", CObj(3)).Insert("NAME", "cy").Insert("PRICE", CObj(3)).Insert("STATUS", "0")
        Assert.Equal(1L, m.ExecuteNonQuery())
        m.Query.From("T_USER").Update("NAME", "o'bob").Where("ID", R.Equals, "2")
        Assert.Equal(1L, m.ExecuteNonQuery())

        ' Both bounds are strict, so cy's PRICE of 3 fails LowerThan and only the renamed ID 2 row
        ' matches.
        m.Query.Select("NAME").From("T_USER").Where("PRICE", R.GreaterThan, "2", False).Where("PRICE", R.LowerThan, "3", False)
        Assert.Equal("o'bob", m.GetString())
        ' MAX over no matching rows yields NULL, which GetString is expected to return as "".
        m.Query.Select(m.Query.AddExp("ID").AggMax()).From("T_USER").Where("NAME", R.Equals, "nobody")
        Assert.Equal("", m.GetString())

        m.Query.From("T_USER").Where("NAME", R.StartsWith, "a")
        Dim ds As DataSet = m.GetDataset()
        Assert.Equal(1, ds.Tables(0).Rows.Count)
        ' Only ana's name starts with "a", so the seed holds no other such name.
        Assert.Equal("ana", ds.Tables(0).Rows(0)("NAME"))

        ' A failing query raises with the provider's message.
        m.Query.From("T_MISSING")
        Assert.ThrowsAny(Of Exception)(Function() m.GetDatatable())
    End Sub

    <Fact>
    Public Sub Statements_run_with_a_transaction_id_are_undone_by_a_rollback_and_kept_by_a_commit()
        ' Passing the returned id to ExecuteNonQuery and GetString runs them inside this
        ' transaction, so GetString(id) sees the uncommitted cy row.
        Dim id As Integer = m.Transaction.IniciarTransaccion()
        m.Query.From("T_USER").Insert("ID", CObj(3)).Insert("NAME", "cy").Insert("PRICE", CObj(3)).Insert("STATUS", "0")
        Assert.Equal(1L, m.ExecuteNonQuery(id))
        m.Query.Select("NAME").From("T_USER").Where("ID", R.Equals, "3")
        Assert.Equal("cy", m.GetString(id))
        m.Transaction.DeshacerTransaccion(id)
        Assert.Equal("ana,bob", Names())

        id = m.Transaction.IniciarTransaccion()
        m.Query.From("T_USER").Insert("ID", CObj(3)).Insert("NAME", "cy").Insert("PRICE", CObj(3)).Insert("STATUS", "0")
        Assert.Equal(1L, m.ExecuteNonQuery(id))
        m.Transaction.ConfirmarTransaccion(id)
        Assert.Equal("ana,bob,cy", Names())
    End Sub

    <Fact>
    Public Sub Update_writes_back_changed_added_and_deleted_rows()
        m.Query.From("T_USER").OrderBy("ID")
        Dim dt As DataTable = m.GetDatatable()
        dt.Rows(0)("NAME") = "ann"
        dt.Rows(1).Delete()
        ' Values follow the column order checked in GetTableSchema (ID, NAME, PASSWORD, PRICE,
        ' STATUS), with no password.
        dt.Rows.Add(3, "cy", Nothing, 3D, "0")

        ' Three rows change, one modified, one deleted and one added, so Update is expected to
        ' report 3.
        Assert.Equal(3, m.Update("SELECT * FROM T_USER", dt))
        Assert.Equal("ann,cy", Names())

        ' A subclass's GetDataset with commands hands back the adapter that writes the rows back.
        Dim adap As IDbDataAdapter = Nothing
        Dim ds As DataSet = m.Editable("SELECT * FROM T_USER", adap)
        ds.Tables(0).Rows(0)("NAME") = "ana"
        ' Only the name of the first row changed, so the adapter is expected to write exactly one
        ' row.
        Assert.Equal(1, adap.Update(ds))
        Assert.Equal("ana,cy", Names())
    End Sub

    <Fact>
    Public Sub GetSequenceValue_hands_out_the_next_values()
        ' The stored value is expected to equal the last value handed out (12 after two calls), so
        ' the seed holds 10 for S_USER.
        Assert.Equal("11", m.GetSequenceValue("S_USER"))
        Assert.Equal("12", m.GetSequenceValue("S_USER"))
        m.Query.Select("value").From("DB_SEQUENCE").Where("name", R.Equals, "S_USER")
        Assert.Equal("12", m.GetString())
        ' A sequence with no row raises instead of asking again and again.
        Assert.ThrowsAny(Of Exception)(Function() m.GetSequenceValue("S_NONE"))
    End Sub

    <Fact>
    Public Sub GetTableSchema_gives_the_columns_and_no_rows()
        Dim dt As DataTable = m.GetTableSchema("T_USER")
        Assert.Equal(0, dt.Rows.Count)
        Assert.Equal({"ID", "NAME", "PASSWORD", "PRICE", "STATUS"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName.ToUpper).ToArray())
    End Sub

    <Fact>
    Public Sub CreateCommand_binds_named_parameters()
        ' Arguments after the command type are name, value pairs: @id gets 2 and @st gets "0".
        Using cmd As IDbCommand = m.CreateCommand("SELECT NAME FROM T_USER WHERE ID = @id AND STATUS = @st", CommandType.Text, "@id", 2, "@st", "0")
            cmd.Connection.Open()
            Assert.Equal("bob", cmd.ExecuteScalar())
            cmd.Connection.Close()
        End Using
        ' A name with no value after it is refused.
        Assert.Throws(Of ArgumentException)(Function() m.CreateCommand("SELECT 1", CommandType.Text, "@id", 2, "@st"))
    End Sub

    <Fact>
    Public Sub import_file_inserts_updates_and_deletes_as_the_last_column_says()
        Dim book As String = System.IO.Path.Combine(folder, "users.xml")
        ' The ss:Index="3" on the ID 4 row places pw4 in the third cell, so that row's NAME cell
        ' is left empty and the row is expected to get a NULL NAME.
        System.IO.File.WriteAllText(book,
            "<?xml version=""1.0""?><Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet""><Worksheet ss:Name=""T_USER""><Table>" &
            "<Row><Cell><Data ss:Type=""String"">ID</Data></Cell><Cell><Data ss:Type=""String"">NAME</Data></Cell><Cell><Data ss:Type=""String"">PASSWORD</Data></Cell><Cell><Data ss:Type=""String"">PRICE</Data></Cell><Cell><Data ss:Type=""String"">STATUS</Data></Cell></Row>" &
            "<Row><Cell><Data ss:Type=""Number"">1</Data></Cell><Cell><Data ss:Type=""String"">ana maria</Data></Cell><Cell><Data ss:Type=""String"">pw1</Data></Cell><Cell><Data ss:Type=""Number"">9.75</Data></Cell><Cell><Data ss:Type=""String"">0</Data></Cell></Row>" &
            "<Row><Cell><Data ss:Type=""Number"">2</Data></Cell><Cell><Data ss:Type=""String"">bob</Data></Cell><Cell/><Cell><Data ss:Type=""Number"">2.5</Data></Cell><Cell><Data ss:Type=""String"">1</Data></Cell></Row>" &
            "<Row><Cell><Data ss:Type=""Number"">4</Data></Cell><Cell ss:Index=""3""><Data ss:Type=""String"">pw4</Data></Cell><Cell><Data ss:Type=""Number"">4</Data></Cell><Cell><Data ss:Type=""String"">0</Data></Cell></Row>" &
            "</Table></Worksheet></Workbook>")

        Assert.Equal("MSG|Proceso Exitoso", m.import_file(book, "T_USER"))

        m.Query.From("T_USER").OrderBy("ID")
        Dim dt As DataTable = m.GetDatatable()
        ' ID 2, whose last column is 1, is gone, while IDs 1 and 4, marked 0, are updated and
        ' inserted, giving IDs 1 and 4.
        Assert.Equal({1, 4}, dt.AsEnumerable().Select(Function(r) Convert.ToInt32(r("ID"))).ToArray())
        Assert.Equal("ana maria", dt.Rows(0)("NAME"))
        Assert.Equal(9.75D, Convert.ToDecimal(dt.Rows(0)("PRICE")))
        ' Passwords from the sheet are expected to be stored as Helper.Encrypt of the cell text,
        ' not as plain text.
        Assert.Equal(Cytenor.Helper.Encrypt("pw1"), dt.Rows(0)("PASSWORD"))
        Assert.Equal(DBNull.Value, dt.Rows(1)("NAME"))

        ' A file that cannot be read is reported as a string starting with ERR| rather than as an
        ' exception.
        Assert.StartsWith("ERR|", m.import_file(System.IO.Path.Combine(folder, "missing.xml"), "T_USER"))
    End Sub

End Class
