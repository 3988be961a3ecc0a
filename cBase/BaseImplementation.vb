Imports System.Configuration

''' <summary>
''' The base of an ERP plug-in: what the program calls ([cInt].IIImplementation), the eSFA database,
''' the plug-in's log, and the sync loops that only need the plug-in's senders. A plug-in writes the
''' MustOverride members and overrides the others its ERP handles; the rest answer "[1]".
''' </summary>
Public MustInherit Class BaseImplementation
    Implements [cInt].IIImplementation

    ''' <summary>The plug-in's log, the same one MyLog returns.</summary>
    Public NotInheritable Class cls_helper
        Public Shared ReadOnly MyLog As New Logger
    End Class

    ''' <summary>
    ''' Handlers get the message as the sender and an empty EventArgs. In VB only the declaring
    ''' class can raise its events, so subclasses reach the UI list through WriteToUi.
    ''' </summary>
    Public Event ToLs As EventHandler Implements [cInt].IIImplementation.ToLs

    ''' <summary>The eSFA database.</summary>
    Protected ReadOnly DBManager As New EsfaDBManager

    ''' <summary>Key (bank_account_receipt_cash) of the last sub-deposit SyncPaymentsSubDep took.</summary>
    Public LastDeposit As String = ""

    ''' <summary>
    ''' This is one Shared Logger, so every instance of every subclass writes to the same log.
    ''' </summary>
    Public ReadOnly Property MyLog() As Logger
        Get
            Return cls_helper.MyLog
        End Get
    End Property

    ''' <summary>Shows text in the program's log list (the sender of ToLs is the text).</summary>
    Protected Sub WriteToUi(ByVal text As String)
        RaiseEvent ToLs(text, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' This writes to the plug-in's log file only; nothing here is raised to the UI list.
    ''' </summary>
    Public Sub AddToLog(ByVal text As String) Implements [cInt].IIImplementation.AddToLog
        MyLog.Log(text)
    End Sub

    ''' <summary>
    ''' The query text reaches DBManager unchanged and with no parameters, so callers must build the
    ''' full SQL themselves.
    ''' </summary>
    Protected Function GetSingleValue(ByVal qry As String) As String
        Return DBManager.GetSingleValue(qry)
    End Function

    ''' <summary>
    ''' The pending sub-deposits (vista_consola_subdepositos with esfa_status '1') in a table named
    ''' t_bank_deposit, or Nothing when the query fails.
    ''' </summary>
    Public Function GetPendingSubDeposits() As DataSet
        ' The DataSet is created before the Try so that the Catch can replace it with Nothing.
        ' Callers must test for Nothing, not for an empty set.
        Dim lDs As New DataSet
        Try
            ' The eSFADB setting names the database that qualifies the view, so the view is read
            ' from that database whatever the connection's default is.
            Dim lSql As String = "SELECT * FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.vista_consola_subdepositos WHERE esfa_status = '1'"
            MyLog.Log("GetPendingSubDeposits|" & lSql)
            lDs.Tables.Add(DBManager.GetDatatable(lSql, False, "t_bank_deposit", -1))
        Catch ex As Exception
            MyLog.LogError(ex, "GetPendingSubDeposits")
            lDs = Nothing
        End Try
        Return lDs
    End Function

#Region "What the ERP plug-in overrides"

    ''' <summary>
    ''' Members without an Implements clause are not part of the interface. The program reaches them
    ''' only through this class and its subclasses.
    ''' </summary>
    Public MustOverride Function ConnectErp() As String Implements [cInt].IIImplementation.ConnectErp
    Public MustOverride Function DisconnectErp() As String Implements [cInt].IIImplementation.DisconnectErp
    Public MustOverride Function CheckConnection() As Boolean Implements [cInt].IIImplementation.CheckConnection
    Public MustOverride Function IsErpConnected() As Boolean Implements [cInt].IIImplementation.IsErpConnected
    Public MustOverride Function SomethingToDo(ByVal whatToSync As String) As Boolean Implements [cInt].IIImplementation.SomethingToDo
    Public MustOverride Function SyncInvoices() As String Implements [cInt].IIImplementation.SyncInvoices
    Public MustOverride Function SyncCreditNotes() As String Implements [cInt].IIImplementation.SyncCreditNotes
    Public MustOverride Function SyncPayments() As String Implements [cInt].IIImplementation.SyncPayments
    Public MustOverride Function SyncPaymentsSubDep() As String
    Public MustOverride Function SyncDeposits() As String
    ''' <summary>
    ''' SendCreditNotes, SendInventoryTransfer, SendDraftTransfer and SendSalesOrder match Func(Of
    ''' DataRow, DataTable, String), the shape SyncDocuments needs. The three here that
    ''' SyncDocuments is given must return a result starting with a three-character code such as
    ''' "[0]", or "" when the ERP is not connected.
    ''' </summary>
    Public MustOverride Function SendCreditNotes(ByVal theDt As DataRow, ByVal theDtDetail As DataTable) As String
    Public MustOverride Function SendInventoryTransfer(ByVal theDt As DataRow, ByVal theDtDetail As DataTable) As String
    Public MustOverride Function SendDraftTransfer(ByVal theDt As DataRow, ByVal theDtDetail As DataTable) As String
    Public MustOverride Function SendSalesOrder(ByVal theSo As DataRow, ByVal theSoDetail As DataTable) As String
    Public MustOverride Function SendPayment(ByVal thePayment As DataRow, ByVal thePaymentCash As DataTable, ByVal thePaymentChecks As DataTable, ByVal thePaymentDeposits As DataTable, ByVal glAccount As String, ByVal comments As String, ByVal depositBol As String) As String
    Public MustOverride Function SendPaymentSubDep(ByVal oInvoice As DataRow, ByVal glAccount As String, ByVal comments As String, ByVal depositBol As String, ByVal totaltopay As Double) As Object

#End Region

#Region "Sync loops over the plug-in's senders"

    ''' <summary>
    ''' SendPureSalesOrder "1": sales orders (t_sale_order with esfa_status in PendingSalesOrders).
    ''' Otherwise the warehouse movements of t_movbode with esfa_status '0'. Both go to SendSalesOrder.
    ''' </summary>
    Public Overridable Function SyncSalesOrders() As String Implements [cInt].IIImplementation.SyncSalesOrders
        ' Any value other than exactly "1", including a missing setting, takes the
        ' warehouse-movement path below.
        If ConfigurationManager.AppSettings("SendPureSalesOrder") = "1" Then
            ' PendingSalesOrders is pasted into the IN list as it stands, so it must be valid SQL
            ' list text. The inner join with t_user replaces the user id in slp_code with
            ' vendedor_id, and it leaves out orders whose slp_code matches no user. Ordering by
            ' series and doc_num sends the documents in numbering order.
            Return SyncDocuments("SELECT a.doc_entry, a.system_company_id, a.doc_num, a.series, a.canceled, a.hand_written, " &
                                 " a.doc_date, a.doc_due_date, a.card_code, a.comments, b.vendedor_id as slp_code " &
                                 " FROM t_sale_order a, t_user b " &
                                 " WHERE a.esfa_status in (" & ConfigurationManager.AppSettings("PendingSalesOrders") & ")" &
                                 " AND a.slp_code = b.user_id ORDER BY a.series, a.doc_num",
                                 "t_sale_order", "t_sale_order_row", AddressOf SendSalesOrder, "ordenes de venta")
        End If
        Return SyncDocuments("SELECT * FROM t_movbode WHERE esfa_status = '0'",
                             "t_movbode", "t_movbode_row", AddressOf SendSalesOrder, "movimientos de bodega")
    End Function

    ''' <summary>Inventory transfers (t_inventory_transfer with esfa_status '0') to SendInventoryTransfer.</summary>
    Public Overridable Function SyncInventoryTranfers() As String Implements [cInt].IIImplementation.SyncInventoryTranfers
        Return SyncDocuments("SELECT * FROM t_inventory_transfer WHERE esfa_status = '0'",
                             "t_inventory_transfer", "t_inventory_transfer_row", AddressOf SendInventoryTransfer, "traslados de inventario")
    End Function

    ''' <summary>Transfer drafts (t_draft_transfer with esfa_status '0') to SendDraftTransfer.</summary>
    Public Overridable Function SyncDraftTransfers() As String
        Return SyncDocuments("SELECT * FROM t_draft_transfer WHERE esfa_status = '0'",
                             "t_draft_transfer", "t_draft_transfer_row", AddressOf SendDraftTransfer, "borradores de traslado")
    End Function

    ''' <summary>The program's transfer requests (STI) are this ERP's transfer drafts.</summary>
    Public Overridable Function SyncInventoryTranfersRequest() As String Implements [cInt].IIImplementation.SyncInventoryTranfersRequest
        ' Because this delegates, overriding SyncDraftTransfers in a plug-in also changes this
        ' call.
        Return SyncDraftTransfers()
    End Function

    ''' <summary>
    ''' Sends each header of theQuery with its lines (theRowTable rows of the same doc_entry and
    ''' system_company_id) and writes the outcome back to theTable as SyncCreditNotes does: "[0]" sets
    ''' esfa_status '1' and vm_reference (the text after "|"), "[2]" only error_description, anything
    ''' else esfa_status '-' and error_description (the text after the prefix, at most 100 characters).
    ''' </summary>
    Private Function SyncDocuments(ByVal theQuery As String, ByVal theTable As String, ByVal theRowTable As String,
                                   ByVal theSender As Func(Of DataRow, DataTable, String), ByVal theName As String) As String
        ' RetVal holds the outcome of one document at a time. After the loop it is replaced by a
        ' summary, so callers see each document's result only in the UI list and in the table.
        Dim RetVal As String = ""
        Try
            MyLog.Log("Sync " & theName & "|" & theQuery)
            Dim lHeaders As DataTable = DBManager.GetDatatable(theQuery, False, theTable, -1)
            For Each lRow As DataRow In lHeaders.Rows
                ' The same doc_entry and system_company_id filter selects the lines and targets
                ' both updates, so header and lines are matched on that pair.
                Dim lWhere As String = " WHERE doc_entry = @doc_entry AND system_company_id = @company"
                Dim lLines As DataTable = DBManager.GetRows("SELECT * FROM " & theRowTable & lWhere, theRowTable,
                                                            "@doc_entry", lRow("doc_entry"), "@company", lRow("system_company_id"))
                ' A header with no lines is never passed to the sender. It is recorded as a "[1]"
                ' failure and gets esfa_status '-'.
                If lLines.Rows.Count = 0 Then
                    RetVal = "[1] No se encontro detalle para este documento (" & lRow("doc_entry") & "," & lRow("system_company_id") & ")"
                Else
                    RetVal = theSender(lRow, lLines)
                End If
                ' An empty result becomes "[2]", which leaves esfa_status unchanged. The header is
                ' picked up again on the next run if its status is still selected by the query.
                If RetVal = "" Then
                    RetVal = "[2] Compania ERP no conectada"
                End If
                ' A result must be at least three characters long. A shorter one throws here, and
                ' the Catch then ends the whole run.
                If RetVal.Substring(0, 3) = "[0]" Then
                    ' A "[0]" result must contain "|". For example, "[0] ok|12345" stores "12345"
                    ' in vm_reference. Without the "|", the index throws and the run ends in the
                    ' Catch.
                    DBManager.Execute("UPDATE " & theTable & " SET esfa_status = '1', vm_reference = @text" & lWhere, "@text", RetVal.Split("|"c)(1).Trim,
                                      "@doc_entry", lRow("doc_entry"), "@company", lRow("system_company_id"))
                    ' Successes skip the WriteToUi call, so only failures and "[2]" results reach
                    ' the log list.
                    Continue For
                End If
                ' "[2]" keeps the current status and updates only the error text. Every other code
                ' marks the row '-'.
                Dim lSet As String = If(RetVal.Substring(0, 3) = "[2]", "", "esfa_status = '-', ")
                ' The first three characters are dropped and the rest is cut to 100 characters.
                ' For example, "[1] Item missing" stores "Item missing".
                DBManager.Execute("UPDATE " & theTable & " SET " & lSet & "error_description = @text" & lWhere, "@text", Mid(RetVal.Substring(3).Trim, 1, 100),
                                  "@doc_entry", lRow("doc_entry"), "@company", lRow("system_company_id"))
                WriteToUi(RetVal)
            Next
            MyLog.Log("Sincronizacion de " & theName & " finalizado")
            ' This summary is returned even when every document failed. Per-document failures show
            ' only in the table and in the UI list.
            RetVal = "[0] Sincronizacion de " & theName & " finalizado"
        Catch ex As Exception
            ' An exception at any step stops the loop. Headers already handled keep their updates,
            ' and the remaining ones stay untouched until the next run.
            RetVal = "[1] " & ex.Message
            MyLog.LogError(ex, "Sync " & theName)
        End Try
        Return RetVal
    End Function

#End Region

#Region "What this ERP plug-in does not handle"

    Public Overridable Function SyncResentPayments() As String Implements [cInt].IIImplementation.SyncResentPayments
        Return NotHandled("SyncResentPayments")
    End Function

    Public Overridable Function SyncOpportunities() As String Implements [cInt].IIImplementation.SyncOpportunities
        Return NotHandled("SyncOpportunities")
    End Function

    Public Overridable Function SyncServicesCalls() As String Implements [cInt].IIImplementation.SyncServicesCalls
        Return NotHandled("SyncServicesCalls")
    End Function

    Public Overridable Function SyncSalesQuotations() As String Implements [cInt].IIImplementation.SyncSalesQuotations
        Return NotHandled("SyncSalesQuotations")
    End Function

    Public Overridable Function SyncActivities() As String Implements [cInt].IIImplementation.SyncActivities
        Return NotHandled("SyncActivities")
    End Function

    ''' <summary>
    ''' The "[1]" prefix follows the same result-code rule as the sync methods, so callers can read
    ''' this result as a failure.
    ''' </summary>
    Private Function NotHandled(ByVal what As String) As String
        Return "[1] " & what & ": este plug-in ERP no lo maneja"
    End Function

#End Region

End Class
