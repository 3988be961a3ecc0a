''' <summary>
''' What the program asks of an ERP plug-in. The program loads the plug-in by file and type name
''' and casts it to this interface, so both must bind to this same assembly.
''' </summary>
Public Interface IIImplementation
    ''' <summary>Raised with the message text as sender; the program shows it in its log.</summary>
    Event ToLs As EventHandler

    Function ConnectErp() As String
    Function DisconnectErp() As String
    Sub AddToLog(ByVal text As String)
    Function IsErpConnected() As Boolean
    Function CheckConnection() As Boolean
    Function SomethingToDo(ByVal whatToSync As String) As Boolean

    Function SyncInventoryTranfers() As String
    Function SyncInvoices() As String
    Function SyncCreditNotes() As String
    Function SyncInventoryTranfersRequest() As String
    Function SyncPayments() As String
    Function SyncResentPayments() As String
    Function SyncSalesOrders() As String
    Function SyncOpportunities() As String
    Function SyncServicesCalls() As String
    Function SyncSalesQuotations() As String
    Function SyncActivities() As String
End Interface
