Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports SAPbobsCOM
Imports SqlServerStandIn
Imports Xunit

' The tests share the data folder and the DI stand-in's record of what was sent.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from fresh databases built from the project's scripts (eSFA, eSFAInterface and the
''' ERP company SBO_ERP, in the folder data beside the tests), an empty DI stand-in, App.config's settings
''' and a Sapb1 connected to the DI stand-in. Rows shared by most tests: user U1 (salesperson 7) on route
''' R1, customer C001 (payment group 4), account 123, the transfer customer, FEL resolution A.
''' </summary>
Public MustInherit Class PluginTest
    Implements IDisposable

    Protected ReadOnly Plugin As SAPB1Jaltatia.Sapb1
    Private ReadOnly _changed As New Dictionary(Of String, String)

    Protected Sub New()
        Dim repo As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(repo, "SAPB1Jaltatia"))
            repo = Path.GetDirectoryName(repo.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Scripts.CreateDatabase("data", "eSFA", Path.Combine(repo, "SAPB1Jaltatia", "src", "Schema", "eSFA.sql"))
        Scripts.CreateDatabase("data", "eSFAInterface", Path.Combine(repo, "SAPB1Jaltatia", "src", "Schema", "eSFAInterface.sql"))
        Scripts.CreateDatabase("data", "SBO_ERP", Path.Combine(repo, "stubs", "ErpCompany.sql"))
        StandIn.Clear()
        Sql("eSFA", "INSERT INTO t_user VALUES ('U1', 7); INSERT INTO t_customer VALUES ('C001', 4);" &
                    "INSERT INTO t_account VALUES ('123', '1101-05'); INSERT INTO t_route VALUES ('R1', 'U1');" &
                    "INSERT INTO T_USER_X_T_SYSTEM_COMPANY VALUES ('U1', '1', 'PREVENTA')")
        Sql("eSFAInterface", "INSERT INTO t_vendedor VALUES ('7', '1101-09'); INSERT INTO t_route_interface VALUES ('R1', '1', 3, 'W9')")
        Sql("SBO_ERP", "INSERT INTO OCRD (CardCode) VALUES ('C001'), ('C-TRASLADOS');" &
                       "INSERT INTO [@FE_RES] VALUES ('RES-A', 'A', '001', 100)")
        Plugin = New SAPB1Jaltatia.Sapb1
        Assert.StartsWith("[0]", Plugin.ConnectErp())
    End Sub

    ''' <summary>
    ''' Changes an appSettings value for this test. Mono builds AppSettings afresh from the loaded
    ''' configuration's section at each read (and RefreshSection reloads nothing), so the value is changed in
    ''' that section.
    ''' </summary>
    Protected Sub Setting(key As String, value As String)
        If Not _changed.ContainsKey(key) Then _changed(key) = ConfigurationManager.AppSettings(key)
        Dim system As Object = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim config = CType(system.GetType().GetProperty("Configuration", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(system, Nothing), Configuration)
        config.AppSettings.Settings(key).Value = value
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv In _changed
            Setting(kv.Key, kv.Value)
        Next
    End Sub

    Protected Shared Function Sql(db As String, text As String) As Integer
        Using con As New StandInConnection With {.ConnectionString = "Data Source=data;Initial Catalog=" & db}
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = text
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>The first value of a query on the eSFA database, as text.</summary>
    Protected Shared Function Scalar(text As String) As String
        Using con As New StandInConnection With {.ConnectionString = "Data Source=data;Initial Catalog=eSFA"}
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = text
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>The eSFA row of table with the given doc_entry (company 1).</summary>
    Protected Shared Function Row(table As String, docEntry As Integer) As DataRow
        Using con As New StandInConnection With {.ConnectionString = "Data Source=data;Initial Catalog=eSFA"}
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = "SELECT * FROM " & table & " WHERE doc_entry = " & docEntry
                Dim dt As New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                Return dt.Rows(0)
            End Using
        End Using
    End Function

    ''' <summary>What the DI stand-in received of an object type, by key.</summary>
    Protected Shared Function Sent(Of T)(type As String) As Dictionary(Of String, T)
        Return StandIn.Added(type).ToDictionary(Function(kv) kv.Key, Function(kv) CType(kv.Value, T))
    End Function

    Protected Shared Function Field(record As Object, name As String) As Object
        Return CType(record, SAPbobsCOM.Record).UserFields.Fields.Item(name).Value
    End Function

    ''' <summary>Values as invariant text joined by "|".</summary>
    Protected Shared Function Text(ParamArray values() As Object) As String
        Return String.Join("|", values.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
    End Function

    ''' <summary>The lines of a DI line collection (document Lines, payment Invoices, ...).</summary>
    Protected Shared Function Rows(lines As Object) As List(Of Dictionary(Of String, Object))
        Return CType(lines, SAPbobsCOM.Record).Rows
    End Function

    ''' <summary>Columns of the eSFA row of table with the given doc_entry, joined by "|".</summary>
    Protected Shared Function Values(table As String, docEntry As Integer, ParamArray columns() As String) As String
        Dim r As DataRow = Row(table, docEntry)
        Return String.Join("|", columns.Select(Function(c) r(c).ToString))
    End Function

    ''' <summary>
    ''' An eSFA invoice of customer C001 by U1, series A, number = docEntry, total 112, pending ('0'), with its
    ''' FEL document, one line (IT1, 1 at 112 after VAT) unless withLine is False, then changes (SQL SET text).
    ''' </summary>
    Protected Shared Sub AddInvoice(docEntry As Integer, objectType As String, Optional changes As String = Nothing, Optional withLine As Boolean = True)
        Sql("eSFA", $"INSERT INTO t_invoice (doc_entry, system_company_id, doc_num, series, object_type, canceled, hand_written, doc_date, doc_due_date, card_code, card_name, nit, comments, slp_code, doc_total, esfa_status) VALUES ({docEntry}, '1', {docEntry}, 'A', '{objectType}', 'N', 'N', '2024-05-02', '2024-05-02', 'C001', 'Cliente Uno', '1234567', 'venta', 'U1', 112, '0');" &
                    $"INSERT INTO T_FEL VALUES ('A', {docEntry}, 'P{docEntry}', 'FS', 'AUT{docEntry}', '&lt;ok&gt;', 'Zona 1', 'Cliente Uno')")
        If withLine Then Sql("eSFA", $"INSERT INTO t_invoice_row (doc_entry, system_company_id, line_num, item_code, quantity, price, base_qty, whs_code) VALUES ({docEntry}, '1', 0, 'IT1', 1, 100, 112, 'W1')")
        If changes IsNot Nothing Then Sql("eSFA", $"UPDATE t_invoice SET {changes} WHERE doc_entry = {docEntry}")
    End Sub

    ''' <summary>A pending payment of C001 by U1 paying invoice A-invDocNum (112) in cash, within deposit DEP-5.</summary>
    Protected Shared Sub AddPayment(docEntry As Integer, invDocNum As Integer)
        Sql("eSFA", $"INSERT INTO t_payment (doc_entry, system_company_id, doc_date, card_code, slp_code, hand_written, esfa_status) VALUES ({docEntry}, '1', '2024-05-02', 'C001', 'U1', 'N', '0');" &
                    $"INSERT INTO t_payment_invoices VALUES ({docEntry}, '1', 'A', {invDocNum}, 'DEP', 5, 112, 112)")
    End Sub

End Class
