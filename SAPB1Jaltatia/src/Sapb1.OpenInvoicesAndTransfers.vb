' Reads the open ERP invoices tied to one deposit's payments, creates cash deposits, and sends
' inventory transfers, transfer requests and transfer drafts to SAP Business One through the DI
' API connection _erpConn. The three invoice readers build SQL text from app settings and the
' deposit keys. Each returns a DataSet with one table, or Nothing when anything fails. The Send
' methods set _startTime on entry and read it on exit, so their calls must not overlap on one
' instance. Their results use a prefix convention: "[0]" for success and "[1]" for failure,
' followed by the ERP message or the new DocEntry.
Imports System.Configuration
Imports SAPbobsCOM
Imports System.Runtime.InteropServices
Imports System.Text
Imports cBase
Imports cls_helper
Imports cls_helper.MyLog

Partial Public Class Sapb1
    Inherits BaseImplementation

#Region " Private Fields "

    ''' <summary>
    ''' Filled by GetLastError when a DI API Add fails; only the message, not this code, reaches the
    ''' returned string.
    ''' </summary>
    Private _lErrCode As Integer
    ''' <summary>
    ''' Return code of the last DI API Add; zero means success, and any other value sends the method
    ''' to GetLastError.
    ''' </summary>
    Private _lRetCode As Integer
    ''' <summary>
    ''' Set at the start of each Send method and read at its end to time that call.
    ''' </summary>
    Private _startTime As DateTime
    ''' <summary>
    ''' Duration of the last Send call, reported in seconds to the UI and the log.
    ''' </summary>
    Private _elapsedTime As TimeSpan

#End Region

    ''' <summary>
    ''' Returns t_payment_invoices rows for one deposit (dep_serie plus DEP_DOC_NUM). Each row is
    ''' joined to its sales invoice, to the ERP OINV row by VM_REFERENCE = DocEntry, and to its user
    ''' by slp_code. Only invoices that are still open ('O') and not canceled are kept. PendTotal is
    ''' the document total minus the amount paid to date, so 1000 - 400 gives 600. The result is a
    ''' DataSet holding one table named t_open_invoices, or Nothing on any exception, so callers
    ''' must test for Nothing first.
    ''' </summary>
    Private Function GetFacturasAbiertas(depserie As String, depdocnum As String) As DataSet

        ' Only the exact string "1" selects the first query. A missing setting or any other value
        ' takes the Else branch, which drops the sum_applied column and leaves the ERP database
        ' name unbracketed.
        If ConfigurationManager.AppSettings("OpenInvoicesERP") = "1" Then
            Dim sSql As New StringBuilder
            Dim theDs As New DataSet
            Try
                ' Database names are inserted exactly as they appear in app settings. In the two
                ' key values each single quote is doubled, so A'1 becomes A''1 and stays inside
                ' the SQL literal. DISTINCT collapses payment rows that repeat the same invoice
                ' columns.
                sSql.Append("SELECT DISTINCT tp.INV_SERIE,
                                    tp.INV_DOC_NUM,
                                    ti.VM_REFERENCE,
                                    ti.DOC_DATE,
                                    ti.CARD_CODE,
                                    ti.doc_total - oi.paidtodate AS PendTotal,
                                    tp.sum_applied,
                                    oi.DocStatus,
                                    ti.OBJECT_TYPE,
                                    tu.vendedor_id
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment_invoices tp
                        INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_invoice ti ON ti.series = tp.inv_serie
	                        AND tp.inv_doc_num = ti.doc_num
                        INNER JOIN [" & ConfigurationManager.AppSettings("DIdbName") & "].dbo.oinv oi ON ti.vm_reference = oi.docentry
                        INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user tu ON ti.slp_code = tu.user_id
                        WHERE tp.dep_serie = '" & Replace(depserie, "'", "''") & "'
	                        AND tp.DEP_DOC_NUM = '" & Replace(depdocnum, "'", "''") & "'
	                        AND oi.DocStatus = 'O'
	                        AND ti.CANCELED = 'N'
                        ORDER BY tp.INV_SERIE
	                        ,tp.INV_DOC_NUM ")
                MyLog.Log("OpenInvoices Qry " & sSql.ToString)
                ' The table is named t_open_invoices so callers can find it by name.
                theDs.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "t_open_invoices", -1))

            Catch ex As Exception
                ' Any failure, including one from GetDatatable, makes the method return Nothing
                ' instead of throwing.
                theDs = Nothing
            End Try
            Return theDs
        Else
            Dim sSql As New StringBuilder
            Dim theDs As New DataSet
            Try
                sSql.Append(" SELECT DISTINCT tp.INV_SERIE, tp.INV_DOC_NUM , ti.VM_REFERENCE, ti.doc_date, ti.card_code, ")

                ' This branch returns no sum_applied, so code that reads that column needs the
                ' setting at "1".
                sSql.Append(" ti.Doc_Total- oi.PaidToDate as PendTotal, oi.DocStatus, ti.OBJECT_TYPE, tu.vendedor_id ")
                sSql.Append(" FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_INVOICES tp ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_INVOICE ti on ti.series=tp.INV_SERIE and tp.INV_DOC_NUM=ti.DOC_NUM ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("DIdbName") & ".dbo.oinv oi on ti.VM_REFERENCE= oi.DocEntry ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user tu on ti.slp_code = tu.user_id ")
                ' Same quote doubling as in the first branch.
                sSql.Append(" WHERE tp.dep_serie = '" & Replace(depserie, "'", "''") & "' and tp.DEP_DOC_NUM='" & Replace(depdocnum, "'", "''") & "'")
                sSql.Append(" AND oi.DocStatus = 'O' AND ti.CANCELED = 'N' ORDER BY tp.INV_SERIE, tp.INV_DOC_NUM ")

                MyLog.Log("OpenInvoices Qry " & sSql.ToString)
                theDs.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "t_open_invoices", -1))

            Catch ex As Exception
                theDs = Nothing
            End Try
            Return theDs
        End If

    End Function

    ''' <summary>
    ''' Same shape as GetFacturasAbiertas. With the setting at "1", payment rows come from
    ''' T_PAYMENT_X_DEPOSIT. The Else branch yields exactly what GetFacturasAbiertas's Else branch
    ''' yields. The method returns Nothing on any failure.
    ''' </summary>
    Private Function GetFacturasAbiertasDepositos(depserie As String, depdocnum As String) As DataSet

        If ConfigurationManager.AppSettings("OpenInvoicesERP") = "1" Then
            Dim sSql As New StringBuilder
            Dim theDs As New DataSet
            Try
                ' Here sum_applied comes from the T_PAYMENT_X_DEPOSIT rows that match the deposit
                ' keys.
                sSql.Append("SELECT DISTINCT tp.INV_SERIE,
                                    tp.INV_DOC_NUM,
                                    ti.VM_REFERENCE,
                                    ti.DOC_DATE,
                                    ti.CARD_CODE,
                                    ti.doc_total - oi.paidtodate AS PendTotal,
                                    tp.sum_applied,
                                    oi.DocStatus,
                                    ti.OBJECT_TYPE,
                                    tu.vendedor_id
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_X_DEPOSIT tp
                        INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_invoice ti ON ti.series = tp.inv_serie
	                        AND tp.inv_doc_num = ti.doc_num
                        INNER JOIN [" & ConfigurationManager.AppSettings("DIdbName") & "].dbo.oinv oi ON ti.vm_reference = oi.docentry
                        INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user tu ON ti.slp_code = tu.user_id
                        WHERE tp.dep_serie = '" & Replace(depserie, "'", "''") & "'
	                        AND tp.DEP_DOC_NUM = '" & Replace(depdocnum, "'", "''") & "'
	                        AND oi.DocStatus = 'O'
	                        AND ti.CANCELED = 'N'
                        ORDER BY tp.INV_SERIE
	                        ,tp.INV_DOC_NUM ")
                MyLog.Log("OpenInvoices Qry " & sSql.ToString)
                theDs.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "t_open_invoices", -1))

            Catch ex As Exception
                theDs = Nothing
            End Try
            Return theDs
        Else
            Dim sSql As New StringBuilder
            Dim theDs As New DataSet
            Try
                sSql.Append(" SELECT DISTINCT tp.INV_SERIE, tp.INV_DOC_NUM , ti.VM_REFERENCE, ti.doc_date, ti.card_code, ")

                sSql.Append(" ti.Doc_Total- oi.PaidToDate as PendTotal, oi.DocStatus, ti.OBJECT_TYPE, tu.vendedor_id ")
                ' This branch reads T_PAYMENT_INVOICES, so the setting decides which payment table
                ' feeds the result.
                sSql.Append(" FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_INVOICES tp ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_INVOICE ti on ti.series=tp.INV_SERIE and tp.INV_DOC_NUM=ti.DOC_NUM ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("DIdbName") & ".dbo.oinv oi on ti.VM_REFERENCE= oi.DocEntry ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user tu on ti.slp_code = tu.user_id ")
                sSql.Append(" WHERE tp.dep_serie = '" & Replace(depserie, "'", "''") & "' and tp.DEP_DOC_NUM='" & Replace(depdocnum, "'", "''") & "'")
                sSql.Append(" AND oi.DocStatus = 'O' AND ti.CANCELED = 'N' ORDER BY tp.INV_SERIE, tp.INV_DOC_NUM ")

                MyLog.Log("OpenInvoices Qry " & sSql.ToString)
                theDs.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "t_open_invoices", -1))

            Catch ex As Exception
                theDs = Nothing
            End Try
            Return theDs
        End If

    End Function

    ''' <summary>
    ''' Cheque variant. With the setting at "1", it reads T_PAYMENT_CHECKS and returns check_sum in
    ''' place of sum_applied. Otherwise it matches the Else branches of the other two readers, and
    ''' it returns Nothing on any failure.
    ''' </summary>
    Private Function GetFacturasAbiertasCheques(depserie As String, depdocnum As String) As DataSet

        If ConfigurationManager.AppSettings("OpenInvoicesERP") = "1" Then
            Dim sSql As New StringBuilder
            Dim theDs As New DataSet
            Try
                ' check_sum is the only amount column besides PendTotal in this result, so
                ' consumers must not expect sum_applied.
                sSql.Append("SELECT DISTINCT tp.INV_SERIE,
                                    tp.INV_DOC_NUM,
                                    ti.VM_REFERENCE,
                                    ti.DOC_DATE,
                                    ti.CARD_CODE,
                                    ti.doc_total - oi.paidtodate AS PendTotal,
                                    tp.check_sum,
                                    oi.DocStatus,
                                    ti.OBJECT_TYPE,
                                    tu.vendedor_id
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_CHECKS tp
                        INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_invoice ti ON ti.series = tp.inv_serie
	                        AND tp.inv_doc_num = ti.doc_num
                        INNER JOIN [" & ConfigurationManager.AppSettings("DIdbName") & "].dbo.oinv oi ON ti.vm_reference = oi.docentry
                        INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user tu ON ti.slp_code = tu.user_id
                        WHERE tp.dep_serie = '" & Replace(depserie, "'", "''") & "'
	                        AND tp.DEP_DOC_NUM = '" & Replace(depdocnum, "'", "''") & "'
	                        AND oi.DocStatus = 'O'
	                        AND ti.CANCELED = 'N'
                        ORDER BY tp.INV_SERIE
	                        ,tp.INV_DOC_NUM ")
                MyLog.Log("OpenInvoices Qry " & sSql.ToString)
                theDs.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "t_open_invoices", -1))

            Catch ex As Exception
                theDs = Nothing
            End Try
            Return theDs
        Else
            Dim sSql As New StringBuilder
            Dim theDs As New DataSet
            Try
                sSql.Append(" SELECT DISTINCT tp.INV_SERIE, tp.INV_DOC_NUM , ti.VM_REFERENCE, ti.doc_date, ti.card_code, ")

                sSql.Append(" ti.Doc_Total- oi.PaidToDate as PendTotal, oi.DocStatus, ti.OBJECT_TYPE, tu.vendedor_id ")
                ' T_PAYMENT_INVOICES again, with no check_sum column.
                sSql.Append(" FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_INVOICES tp ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_INVOICE ti on ti.series=tp.INV_SERIE and tp.INV_DOC_NUM=ti.DOC_NUM ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("DIdbName") & ".dbo.oinv oi on ti.VM_REFERENCE= oi.DocEntry ")
                sSql.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user tu on ti.slp_code = tu.user_id ")
                sSql.Append(" WHERE tp.dep_serie = '" & Replace(depserie, "'", "''") & "' and tp.DEP_DOC_NUM='" & Replace(depdocnum, "'", "''") & "'")
                sSql.Append(" AND oi.DocStatus = 'O' AND ti.CANCELED = 'N' ORDER BY tp.INV_SERIE, tp.INV_DOC_NUM ")

                MyLog.Log("OpenInvoices Qry " & sSql.ToString)
                theDs.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "t_open_invoices", -1))

            Catch ex As Exception
                theDs = Nothing
            End Try
            Return theDs
        End If

    End Function

    ''' <summary>
    ''' Creates one cash deposit in the ERP from a deposit row through the DepositsService. On
    ''' success it returns the new AbsEntry as text. On failure it returns a string starting with
    ''' "Error creando deposito", so callers tell the outcomes apart by content, not by an
    ''' exception.
    ''' </summary>
    Private Function DoDepositsubd(drdep As DataRow) As String
        Try
            Dim oCompService As CompanyService
            Dim oDepositsService As DepositsService
            Dim oDeposit As Deposit
            Dim oDepositParam As DepositParams
            oCompService = _erpConn.GetCompanyService
            ' GetDataInterface yields an empty deposit that must be filled before AddDeposit.
            oDepositsService = oCompService.GetBusinessService(SAPbobsCOM.ServiceTypes.DepositsService)
            oDeposit = oDepositsService.GetDataInterface(SAPbobsCOM.DepositsServiceDataInterfaces.dsDeposit)
            oDeposit.DepositType = BoDepositTypeEnum.dtCash
            ' The currency comes from the Currency setting, not from the row, so every deposit
            ' uses that one currency.
            oDeposit.DepositCurrency = ConfigurationManager.AppSettings("Currency")
            ' GetRouteAccount rethrows when the lookup fails, so the catch below reports the error
            ' and no deposit is created.
            oDeposit.AllocationAccount = GetRouteAccount(drdep("Vendedor_id"))
            ' Row values are assigned with implicit conversion; a DBNull or unconvertible value in
            ' these columns raises an exception that ends in the catch below.
            oDeposit.DepositAccount = drdep("GlAccount")
            oDeposit.TotalLC = drdep("Amount")
            oDeposit.JournalRemarks = drdep("receipt_num").ToString
            ' The number is trimmed before the length test, so surrounding spaces don't count
            ' toward the 11-character limit; JournalRemarks above receives the untrimmed text.
            Dim theNumber As String = drdep("receipt_num").ToString.Trim
            ' A longer number keeps only its last 11 characters: "ABC123456789012" (15 characters)
            ' gives Substring(4), which is "23456789012".
            If theNumber.Length > 11 Then
                oDeposit.BankReference = theNumber.Substring(theNumber.Length - 11)
            Else
                oDeposit.BankReference = theNumber
            End If

            oDeposit.Bank = drdep("BANK_ID").ToString
            oDeposit.BankAccountNum = drdep("ACCOUNT_NUM")
            oDeposit.DepositDate = drdep("Date_")

            ' AddDeposit returns the key parameters of the created deposit, and AbsEntry is that
            ' key.
            oDepositParam = oDepositsService.AddDeposit(oDeposit)
            MyLog.Log("Deposito creado " & oDepositParam.AbsEntry.ToString)
            Return oDepositParam.AbsEntry.ToString
        Catch ex As Exception
            MyLog.Log("Error creando deposito " & ex.Message)
            Return "Error creando deposito " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Returns the route's account from V_Vendedores. Any error is logged and rethrown.
    ''' </summary>
    Private Function GetRouteAccount(theSalesPerson As String) As String
        Dim sAccount As String = ""
        Try
            ' Reads Cuenta for one vendedor_id from V_Vendedores in the eSFAInterfaceDB database,
            ' with single quotes in the id doubled.
            Dim strSql As String = " SELECT Cuenta " & _
                " FROM " & ConfigurationManager.AppSettings("eSFAInterfaceDB") & ".dbo.V_Vendedores " & _
                " WHERE vendedor_id = '" & Replace(theSalesPerson, "'", "''") & "'"
            sAccount = GetSingleValue(strSql)
            ' The query and its result are logged together, separated by pipes, so an empty
            ' account can be traced to its lookup.
            MyLog.Log("GetRouteAccount|" & strSql & "|" & sAccount)
        Catch ex As Exception
            MyLog.Log("GetRouteAccount error " & ex.Message)
            ' Throw without an argument keeps the original stack trace for the caller.
            Throw
        End Try
        Return sAccount
    End Function

    Public Overrides Function SyncDraftTransfers() As String
        ' Defers entirely to the base implementation.
        Return MyBase.SyncDraftTransfers()
    End Function

    Public Overrides Function SyncDeposits() As String
        Return "[0] Ok"
    End Function

    ''' <summary>
    ''' Sends one transfer header row and its detail lines to the ERP. It creates an inventory
    ''' transfer request or a stock transfer, depending on the role of the route's user. When
    ''' DOC_TYPE is "TR", every line is based on an existing transfer request, and after a
    ''' successful Add one line of the linked UDO document is marked. It returns "[0] Transferencia
    ''' enviada |DocEntry" on success, "[1] Error |message" when Add fails, "[1] message" on
    ''' exceptions, and an empty string when the connection is closed.
    ''' </summary>
    Public Overrides Function SendInventoryTransfer(ByVal theDt As DataRow,
                                                    ByVal theDtDetail As DataTable
                                                    ) As String
        Dim result As String = ""
        ' Timing starts before the connection check, so an elapsed time is reported even when
        ' nothing is sent.
        _startTime = Now
        Try

            ' When not connected nothing is created, and the empty result is still written to the
            ' UI.
            If _erpConn.Connected Then
                Dim roleName As String = GetUserRole(theDt("ROUTE_ID"))
                Dim oTransfer As StockTransfer
                ' The setting is split into separate role ids, and only a role equal to one of
                ' them selects the transfer-request path.
                If Array.IndexOf(ConfigurationManager.AppSettings("InventoryRequestRoles").Split(New Char() {","c, ";"c, "|"c, " "c}, StringSplitOptions.RemoveEmptyEntries), Trim(roleName)) >= 0 Then
                    oTransfer = _erpConn.GetBusinessObject(BoObjectTypes.oInventoryTransferRequest)
                    oTransfer.DocObjectCode = BoObjectTypes.oInventoryTransferRequest
                    ' Only the request path sets CardCode from USER_ID and Comments from
                    ' TYPE_DOCUMENT; a stock transfer gets neither.
                    oTransfer.CardCode = theDt("USER_ID")
                    oTransfer.Comments = theDt("TYPE_DOCUMENT")
                Else
                    oTransfer = _erpConn.GetBusinessObject(BoObjectTypes.oStockTransfer)
                    oTransfer.DocObjectCode = BoObjectTypes.oStockTransfer
                End If

                ' The remaining header fields apply to both document kinds, because oTransfer has
                ' the StockTransfer type in either case.
                With oTransfer
                    .DocDate = theDt("DATE_")
                    .FromWarehouse = theDt("WAREHOUSE_ID")
                    .ToWarehouse = theDt("LOCATION_ID")
                    ' U_AlmacenDestino repeats the destination warehouse as a user field, and
                    ' U_DoctoGenServ is always "N".
                    .UserFields.Fields.Item("U_AlmacenDestino").Value = theDt("LOCATION_ID")
                    .UserFields.Fields.Item("U_DoctoGenServ").Value = "N"

                    ' CInt throws when SapSerieTraslados is missing or not numeric, and the outer
                    ' catch turns that into "[1] message".
                    .Series = CInt(ConfigurationManager.AppSettings("SapSerieTraslados"))

                    .SalesPersonCode = GetSlpCodeByRoute(theDt("ROUTE_ID"))

                    ' For other document types USER_NAME is stored as U_Garantia; for "TR" it
                    ' carries the pipe-separated keys used below.
                    If theDt("DOC_TYPE") <> "TR" Then
                        .UserFields.Fields.Item("U_Garantia").Value = theDt("USER_NAME").ToString
                    End If

                    ' With zero detail rows no line is filled, but Add is still called.
                    If theDtDetail.Rows.Count > 0 Then
                        For i = 0 To theDtDetail.Rows.Count - 1
                            ' The Lines collection starts with one line, so Add is called only
                            ' from the second row on, and each row then fills the current line.
                            If i > 0 Then
                                .Lines.Add()
                            End If
                            cls_helper.MyLog.Log($"FROM WHS: {theDt("WAREHOUSE_ID")}")
                            ' Every line repeats the header's from and to warehouses.
                            .Lines.FromWarehouseCode = theDt("WAREHOUSE_ID")
                            cls_helper.MyLog.Log($"TO_WHS: {theDt("LOCATION_ID")}")
                            .Lines.WarehouseCode = theDt("LOCATION_ID")
                            .Lines.ItemCode = theDtDetail.Rows(i)("ITEM_ID")
                            .Lines.Quantity = theDtDetail.Rows(i)("QTY_PRODUCT")
                            ' For "TR", USER_NAME is split on "|". Part 0 is the base request
                            ' DocEntry, part 1 the UDO DocEntry, and part 2 the 1-based UDO line
                            ' number. With "125|40|3", every line is based on request 125, UDO 40
                            ' is loaded, and its item 2 is marked.
                            If theDt("DOC_TYPE") = "TR" Then
                                cls_helper.MyLog.Log($"solicitud: {theDt("USER_NAME").ToString.Split("|")(0)}")
                                ' Part 0 is parsed as Decimal, then converted to Int32, which
                                ' rounds to the nearest integer. A non-numeric part 0 throws into
                                ' the outer catch.
                                Dim solicitud = Convert.ToDecimal(theDt("USER_NAME").ToString.Split("|")(0))
                                cls_helper.MyLog.Log($"BASE_ENTRY: {solicitud}")
                                .Lines.BaseEntry =
                                    Convert.ToInt32(solicitud)
                                cls_helper.MyLog.Log($"BASE_LINE: {theDtDetail.Rows(i)("ERP")}")
                                ' BaseLine comes from the detail row's ERP column, which must hold
                                ' that item's line number in the base request.
                                .Lines.BaseLine =
                                            theDtDetail.Rows(i)("ERP")
                                cls_helper.MyLog.Log($"BASE_TYPE: {theDtDetail.Rows(i)("ERP")}")
                                .Lines.BaseType = InvBaseDocTypeEnum.InventoryTransferRequest

                            End If
                        Next
                    End If

                    ' Add creates the document; a failure here skips the UDO step entirely.
                    _lRetCode = .Add()
                    cls_helper.MyLog.Log($"ADD_TRANSFER: {_lRetCode}")
                    If _lRetCode <> 0 Then
                        ' GetLastError fills the code and message fields, and only the message
                        ' goes into the result.
                        _erpConn.GetLastError(_lErrCode, _sErrMsg)
                        result = "[1] Error |" & _sErrMsg
                        cls_helper.MyLog.Log($"ERR_ADD_TRANSFER: {_sErrMsg}")
                    Else
                        Dim newDocEntry As String = ""
                        ' GetNewObjectCode gives the key of the document just added, which becomes
                        ' the text after the pipe.
                        _erpConn.GetNewObjectCode(newDocEntry)
                        result = "[0] Transferencia enviada |" & newDocEntry
                        cls_helper.MyLog.Log("ADD_OK")
                        ' The UDO step has its own Try, so a failure there is only logged, and the
                        ' result still reports the transfer as sent.
                        Try
                            If theDt("DOC_TYPE") = "TR" Then
                                cls_helper.MyLog.Log("INIT ADD SERVICE")

                                Dim serviceint As SAPbobsCOM.CompanyService = _erpConn.GetCompanyService()
                                ' The S_VENTA_UDO service loads the one UDO document whose
                                ' DocEntry is part 1 of USER_NAME.
                                Dim udoService As SAPbobsCOM.GeneralService = serviceint.GetGeneralService("S_VENTA_UDO")
                                Dim generalParam As SAPbobsCOM.GeneralDataParams = CType(udoService.GetDataInterface(SAPbobsCOM.GeneralServiceDataInterfaces.gsGeneralDataParams), SAPbobsCOM.GeneralDataParams)
                                Dim solicitudEntry = theDt("USER_NAME").ToString.Split("|")(1)
                                generalParam.SetProperty("DocEntry", solicitudEntry)
                                Dim udoDoc As SAPbobsCOM.GeneralData = udoService.GetByParams(generalParam)
                                cls_helper.MyLog.Log($"UDO OBTAINED: {theDt("USER_NAME").ToString.Split("|")(1)}")
                                cls_helper.MyLog.Log($"solicitud: {theDt("USER_NAME").ToString.Split("|")(0)}")
                                ' The base request's status is read after the transfer was added.
                                ' If OWTQ now shows it closed ('C'), the UDO document is closed
                                ' too, after its line is marked and updated.
                                Dim solicitud_status = GetInventoryTransferRequestStatus(theDt("USER_NAME").ToString.Split("|")(0))
                                cls_helper.MyLog.Log($"solicitud_status: {solicitud_status}")
                                Dim detailLines As SAPbobsCOM.GeneralDataCollection = udoDoc.Child("D_SOLICITUD_D")
                                Dim transferLine As SAPbobsCOM.GeneralData = Nothing
                                cls_helper.MyLog.Log($"LineId: {Convert.ToInt16(theDt("USER_NAME").ToString.Split("|")(2)) - 1}")
                                ' The collection's Item is zero-based, so the 1-based line number
                                ' in part 2 is reduced by one: 3 selects Item(2). Convert.ToInt16
                                ' limits that number to 32767.
                                transferLine = detailLines.Item(Convert.ToInt16(theDt("USER_NAME").ToString.Split("|")(2)) - 1)
                                ' The line's U_E_Solicitud becomes "C", and Update saves it before
                                ' any Close.
                                transferLine.SetProperty("U_E_Solicitud", "C")
                                cls_helper.MyLog.Log($"PROPERTY SET")
                                udoService.Update(udoDoc)
                                cls_helper.MyLog.Log($"ADDED SERVICE")
                                If solicitud_status = "C" Then
                                    ' Close reuses the parameters given to GetByParams, so it
                                    ' closes the same document that was just updated.
                                    udoService.Close(generalParam)
                                    cls_helper.MyLog.Log($"solicitud_closed")
                                End If
                                ' The COM wrappers are released explicitly so the DI API objects
                                ' don't wait for garbage collection.
                                Marshal.ReleaseComObject(udoService)
                                Marshal.ReleaseComObject(udoDoc)
                                Marshal.ReleaseComObject(transferLine)
                                Marshal.ReleaseComObject(detailLines)
                                Marshal.ReleaseComObject(serviceint)
                                cls_helper.MyLog.Log($"RELEASE OK")
                            End If
                        Catch ex As Exception
                            cls_helper.MyLog.Log($"EXCEPTION UDO: {ex.Message}")
                        End Try


                    End If

                End With
            End If

        Catch ex As Exception
            ' Any exception outside the UDO step replaces the result, including after a successful
            ' Add.
            result = "[1] " & ex.Message
        End Try
        ' Elapsed time runs from _startTime, set at entry, and is appended to the UI message and
        ' logged.
        _elapsedTime = Now.Subtract(_startTime)
        WriteToUi(result & " elapsed time: " & _elapsedTime.TotalSeconds.ToString & " sec")
        cls_helper.MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString)
        Return result
    End Function

    ''' <summary>
    ''' Returns ROLE_ID for the sale employee of a route, joining t_route to
    ''' T_USER_X_T_SYSTEM_COMPANY on SALE_EMPLOYEE_ID = user_id. The tables have no database prefix,
    ''' so they resolve in the connection's current database.
    ''' </summary>
    Friend Function GetUserRole(theRouteId As String) As String
        Dim theSql As String =
                "select ROLE_ID from t_route a join T_USER_X_T_SYSTEM_COMPANY b on a.SALE_EMPLOYEE_ID = b.user_id where ROUTE_ID  = '" &
                Replace(theRouteId, "'", "''") & "'"
        Return GetSingleValue(theSql)
    End Function

    ''' <summary>
    ''' Reads the DocStatus of one inventory transfer request from OWTQ in the ERP database.
    ''' SendInventoryTransfer closes its UDO document when this returns "C".
    ''' </summary>
    Friend Function GetInventoryTransferRequestStatus(docEntry As String) As String
        Dim theSql As String =
                $"SELECT DocStatus " &
                $"  from {ConfigurationManager.AppSettings("DIdbName")}.dbo.OWTQ " &
                $" where DocEntry = '{Replace(docEntry, "'", "''")}'"
        ' A local start time is used so the shared _startTime of a calling method stays intact.
        Dim queryStart As DateTime = Now
        Dim theValue = GetSingleValue(theSql)
        ' Logs the query's duration in seconds together with the SQL text.
        MyLog.Log($"getInventoryTransferRequestStatus|{Now.Subtract(queryStart).TotalSeconds.ToString}|{theSql}")
        Return theValue
    End Function

    ''' <summary>
    ''' Creates a stock transfer draft with CardCode from CustomerForTransfers, the date from fecha
    ''' and U_TipoPoliza set to "2". Lines come from the sede, part_id and req_qty columns. It has
    ''' no role check and no UDO step, and its result strings and timing match
    ''' SendInventoryTransfer.
    ''' </summary>
    Public Overrides Function SendDraftTransfer(ByVal theDt As DataRow,
                                                ByVal theDtDetail As DataTable
                                                ) As String
        Dim result As String = ""
        _startTime = Now
        Try
            If _erpConn.Connected Then
                Dim oTransfer As StockTransfer
                oTransfer = _erpConn.GetBusinessObject(BoObjectTypes.oStockTransferDraft)
                oTransfer.DocObjectCode = BoObjectTypes.oStockTransferDraft

                With oTransfer
                    .CardCode = ConfigurationManager.AppSettings("CustomerForTransfers")

                    .DocDate = theDt("fecha")
                    .UserFields.Fields.Item("U_TipoPoliza").Value = "2"

                    ' With zero detail rows the draft is still added, with no filled lines.
                    If theDtDetail.Rows.Count > 0 Then
                        For i = 0 To theDtDetail.Rows.Count - 1
                            ' As in SendInventoryTransfer, the first row fills the line that
                            ' already exists, and Add is called only before later rows.
                            If i > 0 Then
                                .Lines.Add()
                            End If

                            ' Only the destination warehouse is set per line; neither the header
                            ' nor the lines get a from-warehouse here.
                            .Lines.WarehouseCode = theDtDetail.Rows(i)("sede")
                            .Lines.ItemCode = theDtDetail.Rows(i)("part_id")
                            .Lines.Quantity = theDtDetail.Rows(i)("req_qty")

                        Next
                    End If

                    _lRetCode = .Add()

                    ' A nonzero code means the draft was not created, and the ERP message follows
                    ' "[1] Error |".
                    If _lRetCode <> 0 Then
                        _erpConn.GetLastError(_lErrCode, _sErrMsg)
                        result = "[1] Error |" & _sErrMsg
                    Else
                        Dim newDocEntry As String = ""
                        _erpConn.GetNewObjectCode(newDocEntry)
                        result = "[0] Transferencia enviada |" & newDocEntry
                    End If

                End With
            End If

        Catch ex As Exception
            result = "[1] " & ex.Message
        End Try
        _elapsedTime = Now.Subtract(_startTime)
        WriteToUi(result & " elapsed time: " & _elapsedTime.TotalSeconds.ToString & " sec")
        cls_helper.MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString)
        Return result
    End Function

End Class
