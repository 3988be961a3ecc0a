' Connects to SAP Business One through the DI API object _erpConn, posts customer incoming
' payments built from payment rows, and runs lookups against the SAP and interface databases
' through GetSingleValue and DBManager. ConnectErp has to run first: GetConnectionInfo loads the
' DI settings from the application config, and ConnectErp copies them onto _erpConn before
' connecting. SendPayment and SendDeposit do their work only while _erpConn reports Connected.
' Status strings start with "[0]" on success and "[1]" on failure, and they are shown through
' WriteToUi. Several methods share the inherited _startTime and _elapsedTime fields for timing,
' and _lRetCode, _lErrCode and _sErrMsg for DI error details.
Imports System.Configuration
Imports System.Globalization
Imports System.Text

Partial Public Class Sapb1
    Inherits cBase.BaseImplementation

    'connection properties

    '  SAP DI Connection Parameters
    Private _dbServer As String
    ''' <summary>
    ''' GetConnectionInfo sets this to only the text after the last dot of DIdbName. The
    ''' neighbouring fields hold their config values unchanged.
    ''' </summary>
    Private _dbName As String
    Private _dbTypeStr As String
    Private _dbUserName As String
    Private _dbUserPwd As String

    ''' <summary>
    ''' These company login values are filled by GetConnectionInfo and copied onto _erpConn by
    ''' ConnectErp.
    ''' </summary>
    Private _userName As String
    Private _userPwd As String
    Private _language As String
    Private _licServer As String

    ''' <summary>
    ''' Parses the text as a Long and writes it back in invariant form, so only a plain integer ever
    ''' reaches the SQL text. For example, " 42" becomes "42" and "-7" stays "-7". Non-numeric text
    ''' throws FormatException, values beyond Long throw OverflowException, and Nothing throws
    ''' ArgumentNullException. Callers inside a Try swallow these and return their default.
    ''' </summary>
    Private Shared Function ToSqlIntegerLiteral(ByVal value As String) As String
        Return Long.Parse(value, NumberStyles.Integer, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function


    ''' <summary>
    ''' Returns the bank_id of the deposit rows whose deposit matches all three keys. The receipt
    ''' number is quoted with its single quotes doubled. Any exception, such as a non-numeric doc
    ''' number, leaves the result "".
    ''' </summary>
    Friend Function GetIdBankDeposit(ByVal theDocNum As String, ByVal theDocEntry As String, ByVal theReceiptNum As String) As String
        Dim result As String = ""
        Dim sql As String
        Try
            sql = " SELECT bank_id " &
                  " FROM t_bank_deposit_row " &
                  "WHERE DOC_ENTRY = " &
                  "  (SELECT DOC_ENTRY  " &
                  "FROM T_BANK_DEPOSIT  " &
                  " WHERE DOC_NUM = " & ToSqlIntegerLiteral(theDocNum) & " and DOC_ENTRY = " & ToSqlIntegerLiteral(theDocEntry) & " and RECEIPT_NUM = '" & Replace(theReceiptNum, "'", "''") & "')"
            ' The log line is written only after the query returns, so a failed query is never
            ' logged here.
            result = GetSingleValue(sql)
            cls_helper.MyLog.Log("GetIdBankDeposit|" & sql & "|" & result)
        Catch ex As Exception

        End Try
        Return result
    End Function


    ''' <summary>
    ''' Returns the invoice's VM_REFERENCE, which SendPayment uses as the SAP invoice DocEntry. The
    ''' result is "" on any exception.
    ''' </summary>
    Friend Function GetInvoiceVmReference(ByVal theDocNum As String) As String
        Dim transId As String = ""
        Dim sql As String
        Try
            sql = " SELECT VM_REFERENCE " &
                  " FROM T_INVOICE" &
                  " WHERE DOC_NUM = " & ToSqlIntegerLiteral(theDocNum)
            transId = GetSingleValue(sql)
            cls_helper.MyLog.Log("GetInvoiceVmReference|" & sql & "|" & transId)
        Catch ex As Exception

        End Try
        Return transId
    End Function

    ''' <summary>
    ''' Returns the BANCK_CODE of the check whose deposit document number matches. The result is ""
    ''' on any exception.
    ''' </summary>
    Friend Function GetIdCheckBank(ByVal theDocNum As String) As String
        Dim result As String = ""
        Dim sql As String
        Try
            sql = " SELECT BANCK_CODE" &
                  " FROM T_PAYMENT_CHECKS  " &
                  " WHERE DEP_DOC_NUM = " & ToSqlIntegerLiteral(theDocNum)
            result = GetSingleValue(sql)
            cls_helper.MyLog.Log("GetIdCheckBank|" & sql & "|" & result)
        Catch ex As Exception

        End Try
        Return result
    End Function

    ''' <summary>
    ''' Unlike the other lookups, the doc number is quoted as text instead of being parsed as an
    ''' integer. On any error the method returns Nothing rather than an empty DataSet, so callers
    ''' must test for Nothing.
    ''' </summary>
    Friend Function GetDepositPaymentsInvoice(ByVal theDocNum As String) As DataSet
        Dim strSql As New StringBuilder
        Dim rDs As New DataSet

        Try
            strSql.Append("SELECT *")
            strSql.Append("  FROM T_PAYMENT_X_DEPOSIT ")
            strSql.Append("  WHERE INV_DOC_NUM = '" & Replace(theDocNum, "'", "''") & "'")
            rDs.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "T_PAYMENT_X_DEPOSIT", -1))
        Catch ex As Exception
            rDs = Nothing
        End Try
        Return rDs
    End Function

    ''' <summary>
    ''' Builds one customer incoming payment from three optional row sets: cash, checks and
    ''' deposits. Each row pays one invoice line, the payment is added through the DI API, and the
    ''' result is "[0] Pago enviado |&lt;new key&gt;" or "[1] ..." with the error text.
    ''' </summary>
    Public Overrides Function SendPayment(ByVal thePayment As DataRow, ByVal thePaymentCash As DataTable, ByVal thePaymentChecks As DataTable, ByVal thePaymentDeposits As DataTable, ByVal glAccount As String, ByVal comments As String, ByVal depositBol As String) As String
        Dim result As String = ""
        Dim incomingPayment As SAPbobsCOM.Payments
        _startTime = Now
        ' This is read outside the Try, so a non-numeric PymtPrecision throws to the caller. Every
        ' amount below is rounded to this many decimals.
        Dim pymtPresion As Integer = CInt(ConfigurationManager.AppSettings("PymtPrecision"))
        Try
            ' When not connected, nothing is built and the result stays "". The timing and
            ' WriteToUi calls at the end still run.
            If _erpConn.Connected Then
                incomingPayment = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oIncomingPayments)
                incomingPayment.DocType = SAPbobsCOM.BoRcptTypes.rCustomer
                ' Any value other than "Y" gives tNO.
                If thePayment.Item("hand_written") = "Y" Then
                    incomingPayment.HandWritten = SAPbobsCOM.BoYesNoEnum.tYES
                Else
                    incomingPayment.HandWritten = SAPbobsCOM.BoYesNoEnum.tNO
                End If

                ' The due date is set to the document date.
                incomingPayment.DocDate = CDate(thePayment.Item("doc_date"))
                incomingPayment.DueDate = CDate(thePayment.Item("doc_date"))
                incomingPayment.CardCode = thePayment.Item("card_code").ToString.Trim
                incomingPayment.PayToCode = "FACTURACION"

                If thePaymentCash IsNot Nothing Then
                    If thePaymentCash.Rows.Count > 0 Then
                        cls_helper.MyLog.Log("CashPayments " & thePaymentCash.Rows.Count.ToString)
                        Dim r As Integer = 0
                        ' CashSum is reset to 0 here and then rebuilt as the sum of the rounded
                        ' row amounts, so it equals the total of the invoice lines' SumApplied.
                        incomingPayment.CashAccount = glAccount
                        incomingPayment.CashSum = 0
                        ' r is still 0 here, so both parts of the remark come from the first cash
                        ' row.
                        incomingPayment.Remarks = thePaymentCash.Rows(0).Item("DEP_SERIE") & "|" & thePaymentCash.Rows(r).Item("DEP_DOC_NUM")
                        incomingPayment.JournalRemarks = comments
                        ' Mid keeps at most the first 8 characters: "ABCDEFGHIJ" gives "ABCDEFGH",
                        ' and a shorter string passes whole.
                        incomingPayment.Reference1 = Mid(depositBol, 1, 8)
                        incomingPayment.CounterReference = Mid(depositBol, 1, 8)
                        Do Until r > thePaymentCash.Rows.Count - 1
                            If r > 0 Then
                                incomingPayment.Invoices.Add()
                                incomingPayment.Invoices.SetCurrentLine(r)
                            End If
                            ' Decimal Math.Round rounds midpoints to even, so 10.125 at precision
                            ' 2 gives 10.12.
                            incomingPayment.CashSum += Math.Round(CDec(thePaymentCash.Rows(r).Item("sum_applied")), pymtPresion)
                            ' VM_REFERENCE is the SAP invoice key, the same value
                            ' GetInvoiceVmReference reads.
                            incomingPayment.Invoices.DocEntry = thePaymentCash.Rows(r).Item("VM_REFERENCE")
                            incomingPayment.Invoices.SumApplied = Math.Round(CDec(thePaymentCash.Rows(r).Item("sum_applied")), pymtPresion)
                            r += 1
                        Loop
                    End If
                End If

                If thePaymentChecks IsNot Nothing Then
                    If thePaymentChecks.Rows.Count > 0 Then
                        cls_helper.MyLog.Log("CheckPayments " & thePaymentChecks.Rows.Count.ToString)
                        Dim r As Integer = 0
                        Do Until r > thePaymentChecks.Rows.Count - 1
                            ' As with cash, each row after the first adds a check line, which
                            ' becomes the current one, and an invoice line, so row r fills check
                            ' line r and pays invoice line r (a cash row's line, if any, is
                            ' written over, as the deposit rows below do).
                            If r > 0 Then
                                incomingPayment.Checks.Add()
                                incomingPayment.Invoices.Add()
                                incomingPayment.Invoices.SetCurrentLine(r)
                            End If
                            incomingPayment.Checks.CheckNumber = thePaymentChecks.Rows(r).Item("check_num")
                            incomingPayment.Checks.DueDate = CDate(thePaymentChecks.Rows(r).Item("check_date"))
                            incomingPayment.Checks.BankCode = thePaymentChecks.Rows(r).Item("banck_code")
                            ' Check amounts go only into CheckSum and SumApplied. They never touch
                            ' CashSum.
                            incomingPayment.Checks.CheckSum = Math.Round(CDec(thePaymentChecks.Rows(r).Item("sum_applied")), pymtPresion)
                            incomingPayment.Invoices.DocEntry = thePaymentChecks.Rows(r).Item("VM_REFERENCE")
                            incomingPayment.Invoices.SumApplied = Math.Round(CDec(thePaymentChecks.Rows(r).Item("sum_applied")), pymtPresion)
                            r += 1
                        Loop
                    End If
                End If


                ' Deposit rows are handled like cash rows. Because CashSum is reset to 0 and
                ' Remarks and the references are reassigned, deposit rows replace any cash values
                ' set above rather than adding to them.
                If thePaymentDeposits IsNot Nothing Then
                    If thePaymentDeposits.Rows.Count > 0 Then
                        cls_helper.MyLog.Log("DepositPayments " & thePaymentDeposits.Rows.Count.ToString)
                        Dim r As Integer = 0
                        incomingPayment.CashAccount = glAccount
                        incomingPayment.CashSum = 0
                        incomingPayment.Remarks = thePaymentDeposits.Rows(r).Item("DEP_SERIE") & "|" & thePaymentDeposits.Rows(r).Item("DEP_DOC_NUM")
                        incomingPayment.JournalRemarks = comments
                        incomingPayment.Reference1 = Mid(depositBol, 1, 8)
                        incomingPayment.CounterReference = Mid(depositBol, 1, 8)
                        Do Until r > thePaymentDeposits.Rows.Count - 1
                            If r > 0 Then
                                incomingPayment.Invoices.Add()
                                incomingPayment.Invoices.SetCurrentLine(r)
                            End If
                            incomingPayment.CashSum += Math.Round(CDec(thePaymentDeposits.Rows(r).Item("sum_applied")), pymtPresion)
                            incomingPayment.Invoices.DocEntry = thePaymentDeposits.Rows(r).Item("VM_REFERENCE")
                            incomingPayment.Invoices.SumApplied = Math.Round(CDec(thePaymentDeposits.Rows(r).Item("sum_applied")), pymtPresion)
                            r += 1
                        Loop
                    End If
                End If

                ' Add returns 0 on success. Any other code makes GetLastError fill _lErrCode and
                ' _sErrMsg with the DI error.
                _lRetCode = incomingPayment.Add

                If _lRetCode <> 0 Then
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)
                    result = "[1] Error |" & _sErrMsg
                Else
                    Dim strNewNum As String = ""
                    ' GetNewObjectCode returns the key SAP gave the payment just added.
                    _erpConn.GetNewObjectCode(strNewNum)
                    result = "[0] Pago enviado |" & strNewNum
                End If
                cls_helper.MyLog.Log(result)
            End If
        Catch ex As Exception
            ' An exception is logged, and its message becomes the "[1]" result.
            cls_helper.MyLog.LogError(ex, "sendPayment")
            result = "[1] " & ex.Message
        End Try

        ' Elapsed time is measured from the start of the method, including when not connected or
        ' after a failure.
        _elapsedTime = Now.Subtract(_startTime)

        WriteToUi(result & " | Tiempo Transcurrido (segundos) " & _elapsedTime.TotalSeconds.ToString)
        cls_helper.MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString)

        Return result

    End Function

    ''' <summary>
    ''' Fills a two-line journal entry in the DI object: a debit of 150 on account 110000 and a
    ''' matching credit of 150 on account 10110, each with the other as contra account. The
    ''' parameters are not read. The "[0]" message is set once the lines are filled, and "[1]" is
    ''' returned on any exception.
    ''' </summary>
    Public Function SendDeposit(ByVal thePayment As DataRow, ByVal thePaymentCash As DataTable, ByVal thePaymentChecks As DataTable) As String
        Dim sMsg As String = ""
        Dim oFolderJournalEntry As SAPbobsCOM.JournalEntries
        Try
            If _erpConn.Connected Then
                oFolderJournalEntry = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oJournalEntries)


                oFolderJournalEntry.TaxDate = Now
                oFolderJournalEntry.Lines.AccountCode = "110000"
                oFolderJournalEntry.Lines.ContraAccount = "10110"
                oFolderJournalEntry.Lines.Credit = 0
                oFolderJournalEntry.Lines.Debit = 150
                oFolderJournalEntry.Lines.DueDate = CDate("11/13/ 2012")
                oFolderJournalEntry.Lines.ReferenceDate1 = Now
                oFolderJournalEntry.Lines.ShortName = "110000"
                oFolderJournalEntry.Lines.TaxDate = Now
                ' Lines.Add appends a second line, and SetCurrentLine(1) selects it so the next
                ' assignments fill the credit side.
                oFolderJournalEntry.Lines.Add()
                oFolderJournalEntry.Lines.SetCurrentLine(1)
                oFolderJournalEntry.Lines.AccountCode = "10110"
                oFolderJournalEntry.Lines.ContraAccount = "110000"
                oFolderJournalEntry.Lines.Credit = 150
                oFolderJournalEntry.Lines.Debit = 0
                oFolderJournalEntry.Lines.DueDate = CDate("11/13/ 2012")
                oFolderJournalEntry.Lines.ReferenceDate1 = Now
                oFolderJournalEntry.Lines.ShortName = "10110"
                oFolderJournalEntry.Lines.TaxDate = Now
                sMsg = "[0] Deposito enviado"
            End If
        Catch ex As Exception
            sMsg = "[1] " & ex.Message
        End Try
        WriteToUi(sMsg & "")
        Return sMsg
    End Function

    ''' <summary>
    ''' Matches the config text case-insensitively. Any unrecognized value falls back to English.
    ''' </summary>
    Private Function GetLanguage(ByVal lang As String) As Integer
        Select Case UCase(lang)
            Case "LN_ENGLISH"
                Return SAPbobsCOM.BoSuppLangs.ln_English
            Case "LN_SPANISH"
                Return SAPbobsCOM.BoSuppLangs.ln_Spanish
            Case "LN_SPANISH_LA"
                Return SAPbobsCOM.BoSuppLangs.ln_Spanish_La
            Case Else
                Return SAPbobsCOM.BoSuppLangs.ln_English
        End Select
    End Function

    ''' <summary>
    ''' Maps the configured server type text to the DI enum case-insensitively. Unknown text falls
    ''' back to MSSQL 2008.
    ''' </summary>
    Private Function GetDbType(ByVal dbtype As String) As Integer
        Select Case UCase(dbtype)
            Case "DST_MSSQL2014"
                Return SAPbobsCOM.BoDataServerTypes.dst_MSSQL2014
            Case "DST_MSSQL2012"
                Return SAPbobsCOM.BoDataServerTypes.dst_MSSQL2012
            Case "DST_MSSQL2008"
                Return SAPbobsCOM.BoDataServerTypes.dst_MSSQL2008
            Case "DST_MSSQL2005"
                Return SAPbobsCOM.BoDataServerTypes.dst_MSSQL2005
            Case Else
                Return SAPbobsCOM.BoDataServerTypes.dst_MSSQL2008
        End Select
    End Function

    ''' <summary>
    ''' GetConnectionInfo and the property copies run outside the Try. A missing DIdbName therefore
    ''' throws a NullReferenceException on Contains to the caller, before any UI message is shown.
    ''' </summary>
    Public Overrides Function ConnectErp() As String
        Dim sMsg As String = "[1] NO Conectado "
        GetConnectionInfo()
        ' lecture du serveur qui porte la licence SAP
        _erpConn.LicenseServer = _licServer
        ' access à la société 
        _erpConn.CompanyDB = _dbName
        _erpConn.UserName = _userName
        _erpConn.Password = _userPwd
        _erpConn.language = GetLanguage(_language)
        _erpConn.Server = _dbServer
        _erpConn.DbServerType = GetDbType(_dbTypeStr)

        _erpConn.DbUserName = _dbUserName
        _erpConn.DbPassword = _dbUserPwd

        Try
            ' Connect's return code is not used. Success is judged from Connected, and
            ' GetLastError supplies the text when Connected is False.
            _erpConn.Connect()
            If _erpConn.Connected = True Then
                sMsg = "[0] Conectado"
                cls_helper.MyLog.Log("CONECTADO ")
            Else
                _erpConn.GetLastError(_lErrCode, _sErrMsg)
                sMsg = "[1] NO Conectado " & _sErrMsg
                cls_helper.MyLog.Log("ERROR CONECTANDO -" & _sErrMsg)
            End If
        Catch ex As Exception
            sMsg = "[1] NO Conectado " & ex.Message
        Finally
            ' Because WriteToUi sits in Finally, both the success and the caught-failure messages
            ' reach the UI.
            WriteToUi(sMsg)
        End Try
        Return sMsg
    End Function

    ''' <summary>
    ''' Disconnect runs only if connected, but the method always returns and shows "[0] Sap
    ''' Disconnected".
    ''' </summary>
    Public Overrides Function DisconnectErp() As String
        If _erpConn.Connected Then _erpConn.Disconnect()
        Dim sMsg As String = "[0] Sap Disconnected"
        WriteToUi(sMsg)
        Return sMsg

    End Function

    ''' <summary>
    ''' Probes the live session by loading the business partner named in CustomerForTransfers. The
    ''' result is True only when GetByKey finds it; any exception, including a missing connection
    ''' object, gives False.
    ''' </summary>
    Public Overrides Function CheckConnection() As Boolean
        Dim res As Boolean = False
        Try
            Dim oCuenta As SAPbobsCOM.BusinessPartners
            oCuenta = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oBusinessPartners)
            If oCuenta.GetByKey(ConfigurationManager.AppSettings("CustomerForTransfers")) Then
                res = True
            End If
        Catch ex As Exception

        End Try
        Return res
    End Function

    ''' <summary>
    ''' Copies the DI settings from appSettings into the fields. DIdbName may carry a prefix: "X.Y"
    ''' yields "Y", and a name without a dot is used as is.
    ''' </summary>
    Private Sub GetConnectionInfo()
        _dbServer = ConfigurationManager.AppSettings.Item("DIdbServer")
        ' name of the SAP database
        If ConfigurationManager.AppSettings.Item("DIdbName").Contains(".") Then
            _dbName = ConfigurationManager.AppSettings.Item("DIdbName").Substring(ConfigurationManager.AppSettings.Item("DIdbName").LastIndexOf(".") + 1) 'nom de la base SAP 
        Else
            _dbName = ConfigurationManager.AppSettings.Item("DIdbName")
        End If


        _dbTypeStr = ConfigurationManager.AppSettings.Item("DIdbTypeStr")  ' type of the database as string 
        _dbUserName = ConfigurationManager.AppSettings.Item("DIdbUserName")
        _dbUserPwd = ConfigurationManager.AppSettings.Item("DIdbUserPwd")
        _userName = ConfigurationManager.AppSettings.Item("DIuserName")
        _userPwd = ConfigurationManager.AppSettings.Item("DIuserPwd")
        _language = ConfigurationManager.AppSettings.Item("DIlanguage")
        _licServer = ConfigurationManager.AppSettings.Item("DIlicServer")   'server where the SAP licence is  hosted    

    End Sub

    ''' <summary>
    ''' Returns the serials with Status 'F' for the item and warehouse whose SERIE_NUM is also
    ''' linked to the given document line. The two table prefixes come from eSFAInterfaceDB and
    ''' eSFADB. The result is Nothing on any error.
    ''' </summary>
    Friend Function GetLineSerials(ByVal docEntry As String, ByVal lineNum As String, ByVal whscode As String, ByVal itemcode As String) As DataSet
        Dim strSql As New StringBuilder
        Dim rDs As New DataSet

        Try
            strSql.Append("  SELECT  SERIE_NUM,  ERP_SERIAL  ")
            strSql.Append("  from " & ConfigurationManager.AppSettings("eSFAInterfaceDB") & ".dbo.t_series_x_item  ")
            strSql.Append("  where ITEM_ID='" & Replace(itemcode, "'", "''") & "'  ")
            strSql.Append("  and WAREHOUSE_ID='" & Replace(whscode, "'", "''") & "'and  Status='F' ")
            strSql.Append("  AND  SERIE_NUM IN  ")
            strSql.Append("  (SELECT  SERIE_NUM from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_INV_SERIE_X_ROW ")
            strSql.Append("  where DOC_ENTRY = " & ToSqlIntegerLiteral(docEntry))
            strSql.Append("  and LINE_NUM = " & ToSqlIntegerLiteral(lineNum) & ") ")

            ' This overwrites the shared _startTime and _elapsedTime fields also used by
            ' SendPayment and GetSapProject.
            _startTime = Now
            rDs.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "t_serials", -1))
            _elapsedTime = Now.Subtract(_startTime)
            cls_helper.MyLog.Log("getLineSerials|" & _elapsedTime.TotalSeconds.ToString & "|" & strSql.ToString)
        Catch ex As Exception
            rDs = Nothing
        End Try
        Return rDs
    End Function

    ''' <summary>
    ''' The method has no Try, so a non-numeric or empty lookup result makes CLng throw an
    ''' InvalidCastException to the caller.
    ''' </summary>
    Friend Function GetSapSerie(ByVal theRouteId As String, ByVal theCompanyId As String) As Long
        Dim result As Long
        Dim sql As String = "SELECT sap_series_id  " &
                            " from " & ConfigurationManager.AppSettings("eSFAInterfaceDB") & ".dbo.t_route_interface " &
                            " where route_id = '" & Replace(theRouteId, "'", "''") & "'  " &
                            " and system_company_id = '" & Replace(theCompanyId, "'", "''") & "' "
        result = CLng(GetSingleValue(sql))
        Return result
    End Function

    Public Overrides Function IsErpConnected() As Boolean
        If _erpConn IsNot Nothing Then
            Return _erpConn.Connected
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Each code found in whatToSync as a substring runs its own count, and the result becomes True
    ''' if any count differs from "0". For example, "INV,DEP" runs two queries. "TI" returns True
    ''' without any query.
    ''' </summary>
    Public Overrides Function SomethingToDo(ByVal whatToSync As String) As Boolean
        Dim result As Boolean = False
        Dim sql As String
        If whatToSync.Contains("INV") Then
            ' PendingInvoices is inserted unquoted inside IN (...), so it must already be a valid
            ' SQL value list.
            sql = "select count(*) as total from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_invoice where esfa_status in (" & ConfigurationManager.AppSettings("PendingInvoices") & ") "

            If GetSingleValue(sql) <> "0" Then
                result = True
            End If
        End If
        If whatToSync.Contains("PYM") Then
            Dim pymSql As String = "select count(*) as total from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment where esfa_status in ('7') "

            If GetSingleValue(pymSql) <> "0" Then
                result = True
            End If
        End If
        If whatToSync.Contains("TI") Then
            result = True
        End If

        If whatToSync.Contains("DEP") Then
            ' The SubDeposits setting chooses between the sub-deposit view, where pending means
            ' status '1', and T_BANK_DEPOSIT, where pending means status '0'.
            If ConfigurationManager.AppSettings("SubDeposits") = "1" Then
                sql = "select count(*) as total from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.vista_consola_subdepositos where esfa_status = '1' "
            Else
                sql = "select count(*) as total from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_BANK_DEPOSIT where esfa_status = '0' "
            End If
            If GetSingleValue(sql) <> "0" Then
                result = True
            End If
        End If

        If whatToSync.Contains("ORD") Then
            ' With SendPureSalesOrder set to "1", pending sales orders are counted. Otherwise
            ' pending t_movbode rows are counted.
            If ConfigurationManager.AppSettings("SendPureSalesOrder") = "1" Then


                sql = "select COUNT(*) from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_sale_order where esfa_status in (" & ConfigurationManager.AppSettings("PendingSalesOrders") & ") "
                cls_helper.MyLog.Log("SomethingToDo|" & sql.ToString)

                If GetSingleValue(sql) <> "0" Then
                    result = True
                End If
            Else

                sql = "select COUNT(*) from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_movbode where esfa_status = '0' "

                If GetSingleValue(sql) <> "0" Then
                    result = True
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Uses the raw DIdbName as the database prefix, unlike _dbName, so a value such as "X.Y"
    ''' yields the name X.Y.dbo.ocrd. There is no Try, so errors reach the caller.
    ''' </summary>
    Friend Function GetSapProject(ByVal cardcode As String) As String
        Dim result As String
        Dim strSql As String = "SELECT u_codagencia  " &
                            " from " & ConfigurationManager.AppSettings("DIdbName") & ".dbo.ocrd " &
                            " where cardcode = '" & Replace(cardcode, "'", "''") & "'"
        _startTime = Now
        result = GetSingleValue(strSql)
        _elapsedTime = Now.Subtract(_startTime)
        cls_helper.MyLog.Log("getSapProject|" & _elapsedTime.TotalSeconds.ToString & "|" & strSql)
        Return result
    End Function

    ''' <summary>
    ''' Returns the warehouse mapped to the route and company in t_route_interface. Quotes are
    ''' doubled in both keys, and there is no Try.
    ''' </summary>
    Friend Function GetSapWhs(ByVal theRouteId As String, ByVal theCompanyId As String) As String
        Dim result As String
        Dim sql As String = "SELECT sede_warehouse_id  " &
                            " from " & ConfigurationManager.AppSettings("eSFAInterfaceDB") & ".dbo.t_route_interface " &
                            " where route_id = '" & Replace(theRouteId, "'", "''") & "'  " &
                            " and system_company_id = '" & Replace(theCompanyId, "'", "''") & "' "
        result = GetSingleValue(sql)
        Return result
    End Function

    ''' <summary>
    ''' Counts the serials linked to one document line. The table has no database prefix, so it
    ''' resolves against the connection's default database. Any exception, including a non-numeric
    ''' key, gives "0".
    ''' </summary>
    Friend Function CountLineSerials(ByVal docEntry As String, ByVal lineNum As String) As String
        Dim strSql As New StringBuilder
        Dim result As String

        Try
            strSql.Append("  select COUNT(*) ")
            strSql.Append("  from dbo.t_inv_serie_x_row A ")
            strSql.Append("  where A.DOC_ENTRY = ")
            strSql.Append(ToSqlIntegerLiteral(docEntry) & " ")
            strSql.Append("  and A.LINE_NUM = " & ToSqlIntegerLiteral(lineNum))
            result = GetSingleValue(strSql.ToString)
            ' The log tag is shared with GetLineSerials, so the SQL text is what tells the two
            ' apart in the log.
            cls_helper.MyLog.Log("getLineSerials|" & strSql.ToString)
        Catch ex As Exception
            result = "0"
        End Try
        Return result
    End Function

End Class
