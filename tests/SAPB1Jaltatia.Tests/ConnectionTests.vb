Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class ConnectionTests
    Inherits PluginTest

    ''' <summary>The plug-in as the program loads it: by file and type name, cast to the interface, ToLs handled.</summary>
    Private Shared Function Load(shown As List(Of String)) As [cInt].IIImplementation
        ' The DLL is loaded by path from the test's base directory and created by type name, as
        ' the host program does. A failed load or cast fails the test here.
        Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SAPB1Jaltatia.dll")
        Dim impl = CType(Assembly.LoadFile(file).CreateInstance("SAPB1Jaltatia.Sapb1"), [cInt].IIImplementation)
        ' Every ToLs raised by the plug-in appends its sender's text, so shown records the
        ' messages in the order they were raised.
        AddHandler impl.ToLs, Sub(s, e) shown.Add(s.ToString)
        Return impl
    End Function

    <Fact>
    Public Sub ConnectCheckAndDisconnect_AsTheProgramLoadsThePlugin()
        Dim shown As New List(Of String)
        Dim impl = Load(shown)

        ' ConnectErp and DisconnectErp each raise ToLs once with the same text they return, which
        ' the final check on shown confirms. IsErpConnected and CheckConnection follow the
        ' connection state both ways.
        Assert.Equal("[0] Conectado", impl.ConnectErp())
        Assert.True(impl.IsErpConnected())
        Assert.True(impl.CheckConnection())
        Assert.Equal("[0] Sap Disconnected", impl.DisconnectErp())
        Assert.False(impl.IsErpConnected())
        Assert.False(impl.CheckConnection())
        Assert.Equal({"[0] Conectado", "[0] Sap Disconnected"}, shown)
    End Sub

    <Fact>
    Public Sub SomethingToDo_IsTrueOnlyForTagsWithPendingRows()
        ' "TI" reports work even with no rows in any table.
        Assert.True(Plugin.SomethingToDo("TI"))
        Dim cases As New List(Of Tuple(Of String, Action)) From {
            Tuple.Create(Of String, Action)("INV", Sub() AddInvoice(1, "13")),
            Tuple.Create(Of String, Action)("PYM", Sub() Sql("eSFA", "INSERT INTO t_payment (doc_entry, system_company_id, esfa_status) VALUES (1, '1', '7')")),
            Tuple.Create(Of String, Action)("DEP", Sub() Sql("eSFA", "INSERT INTO t_bank_deposit (doc_entry, system_company_id, esfa_status) VALUES (1, '1', '0')")),
            Tuple.Create(Of String, Action)("ORD", Sub() Sql("eSFA", "INSERT INTO t_sale_order (doc_entry, system_company_id, esfa_status) VALUES (1, '1', '0')"))}
        ' For each tag, the check is false on empty tables and true once one pending row exists.
        ' Payments count as pending at esfa_status '7', while the other tables use '0'.
        For Each c In cases
            Assert.False(Plugin.SomethingToDo(c.Item1), c.Item1)
            c.Item2.Invoke()
            Assert.True(Plugin.SomethingToDo(c.Item1), c.Item1)
        Next

        ' With SubDeposits on, a pending deposit header alone no longer counts; it needs a slip
        ' row in t_bank_deposit_row with status '1'.
        Setting("SubDeposits", "1")
        Assert.False(Plugin.SomethingToDo("DEP"))
        Sql("eSFA", "INSERT INTO t_bank_deposit_row (doc_entry, esfa_status) VALUES (1, '1')")
        Assert.True(Plugin.SomethingToDo("DEP"))
        ' With SendPureSalesOrder at "0", ORD looks at warehouse movements (t_movbode) rather than
        ' at the pending sale order.
        Setting("SendPureSalesOrder", "0")
        Assert.False(Plugin.SomethingToDo("ORD"))
        Sql("eSFA", "INSERT INTO t_movbode (doc_entry, system_company_id, esfa_status) VALUES (1, '1', '0')")
        Assert.True(Plugin.SomethingToDo("ORD"))
    End Sub

End Class
