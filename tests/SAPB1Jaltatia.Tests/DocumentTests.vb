Imports SAPbobsCOM
Imports Xunit

''' <summary>The base loops (cBase) through Sapb1's senders: sales orders, warehouse movements, transfers, transfer requests (drafts).</summary>
Public Class DocumentTests
    Inherits PluginTest

    <Fact>
    Public Sub SyncSalesOrders_SendsOrders_ACancelledOneAsItsPlaceholder_FailsWithoutLines()
        ' Order 1 is plain, order 2 is cancelled ('Y'), and order 3 is plain but gets no rows. Doc
        ' numbers are 20 plus the entry, so order 1 is P-21.
        For Each so In {(1, "N"), (2, "Y"), (3, "N")}
            Sql("eSFA", $"INSERT INTO t_sale_order VALUES ({so.Item1}, '1', {20 + so.Item1}, 'P', '{so.Item2}', 'N', '2024-05-02', '2024-05-09', 'C001', 'U1', 'pedido', '0', NULL, NULL)")
        Next
        Sql("eSFA", "INSERT INTO t_sale_order_row VALUES (1, '1', 0, 'IT1', 2, 10.5, 'W1'), (2, '1', 0, 'IT2', 1, 3, 'W2')")

        ' The run still returns its finished message although order 3 fails.
        Assert.Equal("[0] Sincronizacion de ordenes de venta finalizado", Plugin.SyncSalesOrders())

        ' Sent documents are keyed by the reference that the run writes back into each row's
        ' vm_reference.
        Dim orders = Sent(Of DocumentsClass)("oOrders")
        Dim order = orders(Values("t_sale_order", 1, "vm_reference"))
        Assert.Equal("1", Values("t_sale_order", 1, "esfa_status"))
        ' NumAtCard joins series and doc number as P-21, and the row's salesperson 'U1' comes out
        ' as code 7.
        Assert.Equal("C001|P-21|7", Text(order.CardCode, order.NumAtCard, order.SalesPersonCode))
        Dim line = Rows(order.Lines).Single()
        ' The row price 10.5 is sent as the price after VAT, with tax code IVA.
        Assert.Equal("IT1|2|10.5|IVA|W1", Text(line("ItemCode"), line("Quantity"), line("PriceAfterVAT"), line("TaxCode"), line("WarehouseCode")))
        ' A cancelled order is still sent, as one line with item ANULADO that keeps its row's
        ' warehouse.
        Dim cancelled = Rows(orders(Values("t_sale_order", 2, "vm_reference")).Lines).Single()
        Assert.Equal("ANULADO|W2", Text(cancelled("ItemCode"), cancelled("WarehouseCode")))
        ' An order with no rows is marked "-", and the error names its doc entry and company as
        ' (3,1).
        Assert.Equal("-|No se encontro detalle para este documento (3,1)", Values("t_sale_order", 3, "esfa_status", "error_description"))
    End Sub

    <Fact>
    Public Sub SyncSalesOrders_NotPure_SendsWarehouseMovementsAsTransferDrafts()
        ' With pure sales orders off, the same call sends warehouse movements as drafts whose
        ' object type is a stock transfer.
        Setting("SendPureSalesOrder", "0")
        Sql("eSFA", "INSERT INTO t_movbode VALUES (1, '1', 'MB', 30, '2024-05-02', '2024-05-04', 'R1', 'C001', 'Cliente Uno', '0', NULL, NULL);" &
                    "INSERT INTO t_movbode_row VALUES (1, '1', 0, 'W5', 'IT1', 3)")

        Assert.Equal("[0] Sincronizacion de movimientos de bodega finalizado", Plugin.SyncSalesOrders())

        Dim draft = Sent(Of DocumentsClass)("oDrafts")(Values("t_movbode", 1, "vm_reference"))
        Assert.Equal("1", Values("t_movbode", 1, "esfa_status"))
        Assert.Equal(BoObjectTypes.oStockTransfer, draft.DocObjectCode)
        ' The card code C-TRASLADOS and origin warehouse W9 are not in the movement row.
        ' U_TipoPoliza is 3 here, and U_codigoESFA carries doc number 30.
        Assert.Equal("C-TRASLADOS|W9|3|30", Text(draft.CardCode, Field(draft, "U_bodegaorigenESFA"), Field(draft, "U_TipoPoliza"), Field(draft, "U_codigoESFA")))
        Dim line = Rows(draft.Lines).Single()
        Assert.Equal("W5|IT1|3", Text(line("WarehouseCode"), line("ItemCode"), line("Quantity")))
    End Sub

    <Fact>
    Public Sub SyncInventoryTranfers_SendsARequestForRequestRoles_ElseATransfer()
        ' Transfer 1 is on route R1 and becomes a transfer request. Transfer 2 is on route R2,
        ' whose user U2 has role BODEGA and code 8, and becomes a plain stock transfer.
        Sql("eSFA", "INSERT INTO t_user VALUES ('U2', 8); INSERT INTO t_route VALUES ('R2', 'U2');" &
                    "INSERT INTO T_USER_X_T_SYSTEM_COMPANY VALUES ('U2', '1', 'BODEGA');" &
                    "INSERT INTO t_inventory_transfer VALUES (1, '1', 'R1', 'C001', 'garantia', 'solicitud', 'TS', '2024-05-02', 'W1', 'W2', '0', NULL, NULL);" &
                    "INSERT INTO t_inventory_transfer VALUES (2, '1', 'R2', 'C001', 'garantia', 'solicitud', 'TS', '2024-05-02', 'W1', 'W3', '0', NULL, NULL);" &
                    "INSERT INTO t_inventory_transfer_row VALUES (1, '1', 0, 'IT1', 4, 0), (2, '1', 0, 'IT2', 6, 0)")

        Assert.Equal("[0] Sincronizacion de traslados de inventario finalizado", Plugin.SyncInventoryTranfers())

        Dim request = Sent(Of StockTransferClass)("oInventoryTransferRequest")(Values("t_inventory_transfer", 1, "vm_reference"))
        ' The request takes salesperson 7 and series 25, and its header comment and warranty field
        ' come from the eSFA row.
        Assert.Equal("C001|solicitud|W1|W2|7|25|garantia", Text(request.CardCode, request.Comments, request.FromWarehouse, request.ToWarehouse, request.SalesPersonCode, request.Series, Field(request, "U_Garantia")))
        Dim line = Rows(request.Lines).Single()
        Assert.Equal("W1|W2|IT1|4", Text(line("FromWarehouseCode"), line("WarehouseCode"), line("ItemCode"), line("Quantity")))
        Dim transfer = Sent(Of StockTransferClass)("oStockTransfer")(Values("t_inventory_transfer", 2, "vm_reference"))
        ' The plain transfer has an empty card code and takes salesperson 8 from U2's t_user row.
        Assert.Equal("|8|IT2", Text(transfer.CardCode, transfer.SalesPersonCode, Rows(transfer.Lines).Single()("ItemCode")))
        Assert.Equal("1|1", Values("t_inventory_transfer", 1, "esfa_status") & "|" & Values("t_inventory_transfer", 2, "esfa_status"))
    End Sub

    <Fact>
    Public Sub SyncInventoryTranfersRequest_SendsTheDraftTransfers_FailsOneWithoutLines()
        ' Draft 1 has two rows and draft 2 has none.
        Sql("eSFA", "INSERT INTO t_draft_transfer VALUES (1, '1', '2024-05-02', '0', NULL, NULL), (2, '1', '2024-05-02', '0', NULL, NULL);" &
                    "INSERT INTO t_draft_transfer_row VALUES (1, '1', 0, 'W3', 'IT1', 5), (1, '1', 1, 'W4', 'IT2', 2)")

        Assert.Equal("[0] Sincronizacion de borradores de traslado finalizado", Plugin.SyncInventoryTranfersRequest())

        ' Only draft 1 is posted; its key is the reference written back to the row.
        Dim draft = Sent(Of StockTransferClass)("oStockTransferDraft").Single()
        Assert.Equal("1|" & draft.Key, Values("t_draft_transfer", 1, "esfa_status", "vm_reference"))
        ' Draft transfers use U_TipoPoliza 2, where movement drafts use 3.
        Assert.Equal("C-TRASLADOS|2", Text(draft.Value.CardCode, Field(draft.Value, "U_TipoPoliza")))
        Assert.Equal({"W3|IT1|5", "W4|IT2|2"}, Rows(draft.Value.Lines).Select(Function(l) Text(l("WarehouseCode"), l("ItemCode"), l("Quantity"))))
        Assert.Equal("-|No se encontro detalle para este documento (2,1)", Values("t_draft_transfer", 2, "esfa_status", "error_description"))
    End Sub

End Class
