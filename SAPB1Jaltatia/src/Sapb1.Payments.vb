' Moves pending bank deposits and their customer payments from the eSFA database into SAP, then
' writes each outcome back to eSFA. SyncPaymentsDepInst drives the flow. It reads the pending
' deposits, then the pending payments of each deposit, then the invoice, check and transfer lines
' of each payment. It posts a payment through SendPayment only when every line's invoice already
' carries a VM_REFERENCE. The Get*Inst helpers each return a DataSet holding one table with a
' fixed name, or Nothing on error. Every query targets the database named by the eSFADB app
' setting, and SqlText escapes quoted literals.
Imports System.Text
Imports cytenor.app.esfa.cls_esfa
Imports SAPbobsCOM
Imports System.Configuration
Imports cBase
Imports System.Threading
Partial Public Class Sapb1
    Inherits BaseImplementation

#Region "Payments"

    'Provides a way to sync payments
    '@Interfaced
    Friend Function SyncPaymentsDepInst() As String

        ' Holds the outcome of the current payment. It is overwritten at the end by the run
        ' summary or the exception text, so the caller only learns whether the whole run finished.
        Dim theReturn As String
        Dim DsDepositos As DataSet
        ' One builder is reused for every UPDATE, so each use first clears it by setting Length to
        ' 0.
        Dim strSql As New StringBuilder

        Try

            'step 1: for each deposit in the database
            DsDepositos = GetPendingDepositsInst()
            ' Nothing means the deposit query threw. GetPendingDepositsInst has already logged the
            ' exception.
            If DsDepositos Is Nothing Then
                Return "[1] Error al consultar depósitos pendientes"
            End If
            ' "t_bank_deposit" must match the table name that GetPendingDepositsInst passes to
            ' GetDatatable.
            If DsDepositos.Tables("t_bank_deposit").Rows.Count > 0 Then
                WriteToUi("Total de Depositos " & DsDepositos.Tables("t_bank_deposit").Rows.Count.ToString)
                'step 2: Get all payments inside a deposit
                For Each Row As Object In DsDepositos.Tables("t_bank_deposit").Rows

                    'each payment will map accordently with the SAP Bank Transfers
                    'this will result on a send Banking for : CASH, CHECKS and TRANSFER
                    ',this means that there's a cascade effect: 
                    'A DEPOSIT will have one or many PAYMENTS and every PAYMENT will have 0 or more : INVOICES, CHECKS or BANK TRANSFERS

                    Dim DsPayments As DataSet = GetPendingPaymentsInst(Row("serie_id"), Row("doc_num"), Row("system_company_id"))
                    ' When the payment lookup fails, the whole deposit is skipped and left at
                    ' status '0', so the next run retries it.
                    If DsPayments Is Nothing Then
                        WriteToUi("Error al consultar pagos del depósito " & Row("serie_id") & "-" & Row("doc_num"))
                        Continue For
                    End If

                    If DsPayments.Tables("t_payment").Rows.Count > 0 Then
                        WriteToUi("Total de pagos en depósito " & Row("serie_id") & "-" & Row("doc_num") & " " & DsPayments.Tables("t_payment").Rows.Count.ToString)

                        For Each aThisRow As DataRow In DsPayments.Tables("t_payment").Rows

                            ' Cleared for each payment so a previous payment's result can't carry
                            ' over.
                            theReturn = ""

                            'Payment Invoices
                            Dim DsThisPaymentInvoices As DataSet = GetPaymentInvoicesInst(aThisRow("DOC_ENTRY"), aThisRow("SYSTEM_COMPANY_ID"))
                            'Payment Checks
                            Dim DsThisPaymentChecks As DataSet = GetPaymentChecksInst(aThisRow("DOC_ENTRY"), aThisRow("SYSTEM_COMPANY_ID"))
                            'Payment Deposits
                            Dim DsThisPaymentDeposits As DataSet = GetPaymentDepositsInst(aThisRow("doc_entry"), aThisRow("system_company_id"))
                            ' If any of the three detail lookups fails, the payment is skipped
                            ' with its status untouched. It stays pending and keeps its deposit
                            ' open through the re-check below.
                            If DsThisPaymentInvoices Is Nothing OrElse DsThisPaymentChecks Is Nothing OrElse DsThisPaymentDeposits Is Nothing Then
                                WriteToUi("Error al consultar el detalle del pago: DOC_ENTRY: " & aThisRow("DOC_ENTRY"))
                                GoTo NextPayment
                            End If

                            'Check Traslado checks
                            If DsThisPaymentChecks.Tables("t_payment_checks") IsNot Nothing AndAlso DsThisPaymentChecks.Tables("t_payment_checks").Rows.Count > 0 Then
                                ' VM_REFERENCE comes from the joined T_invoice row, so a null
                                ' value means the invoice this check pays has no SAP reference
                                ' yet. Lines whose invoice row is missing are dropped by the join
                                ' and never reach this loop.
                                For i As Integer = 0 To DsThisPaymentChecks.Tables("t_payment_checks").Rows.Count - 1
                                    If IsDBNull(DsThisPaymentChecks.Tables("t_payment_checks").Rows(i)("VM_REFERENCE")) Then
                                        WriteToUi("Factura no ha sido trasladada a SAP: DOC_ENTRY: " & aThisRow("DOC_ENTRY"))
                                        GoTo NextPayment
                                    End If
                                Next
                            End If

                            'Check Bank Transfers
                            If DsThisPaymentDeposits.Tables("t_payment_deposits") IsNot Nothing AndAlso DsThisPaymentDeposits.Tables("t_payment_deposits").Rows.Count > 0 Then
                                ' Same gate for transfer lines. One unreferenced invoice is enough
                                ' to hold back the whole payment.
                                For i As Integer = 0 To DsThisPaymentDeposits.Tables("t_payment_deposits").Rows.Count - 1
                                    If IsDBNull(DsThisPaymentDeposits.Tables("t_payment_deposits").Rows(i)("VM_REFERENCE")) Then
                                        WriteToUi("Factura no ha sido trasladada a SAP: DOC_ENTRY: " & aThisRow("DOC_ENTRY"))
                                        GoTo NextPayment
                                    End If
                                Next
                            End If

                            'Check the status of traslado
                            If DsThisPaymentInvoices.Tables("t_payment_invoices") IsNot Nothing AndAlso DsThisPaymentInvoices.Tables("t_payment_invoices").Rows.Count > 0 Then
                                ' Same gate for the directly paid invoices. Because all three
                                ' loops jump to NextPayment, none of the payment's lines are
                                ' posted.
                                For i As Integer = 0 To DsThisPaymentInvoices.Tables("t_payment_invoices").Rows.Count - 1
                                    If IsDBNull(DsThisPaymentInvoices.Tables("t_payment_invoices").Rows(i)("VM_REFERENCE")) Then
                                        WriteToUi("Factura no ha sido trasladada a SAP: DOC_ENTRY: " & aThisRow("DOC_ENTRY"))
                                        GoTo NextPayment
                                    End If
                                Next
                            End If

                            'Post the payment
                            theReturn = SendPayment(aThisRow, DsThisPaymentInvoices.Tables("t_payment_invoices"), DsThisPaymentChecks.Tables("t_payment_checks"), DsThisPaymentDeposits.Tables("t_payment_deposits"),
                                                        Row("GLAccount"), Row("bank_id") & " " & Row("account_num") & " " & Row("receipt_num"), Row("receipt_num"))

                            'log the result
                            MyLog.Log(theReturn)

                            'If the error is due to a missing counter then wait half a second and try again
                            If theReturn.Contains("[ORCT.Series]") Then
                                ' A result mentioning [ORCT.Series] gets exactly one retry after a
                                ' 500 ms pause. The second result is used as-is, and only the
                                ' first attempt was written to MyLog.
                                Thread.Sleep(500)
                                theReturn = SendPayment(aThisRow, DsThisPaymentInvoices.Tables("t_payment_invoices"), DsThisPaymentChecks.Tables("t_payment_checks"), DsThisPaymentDeposits.Tables("t_payment_deposits"), Row("GLAccount"), Row("bank_id") & " " & Row("account_num") & " " & Row("receipt_num"), Row("receipt_num"))
                            End If

                            ' Success is recognised only by a leading "[0]", and a result shorter
                            ' than 3 characters would throw here. The success text must contain a
                            ' "|", because the reference is read from the piece after the first
                            ' one.
                            If theReturn.Substring(0, 3) = "[0]" Then
                                strSql.Length = 0
                                strSql.Append(" UPDATE " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment ")
                                strSql.Append(" SET esfa_status = '1', ")
                                ' For a result such as "[0] posted|1234", Split gives "1234",
                                ' which is stored as the payment's vm_reference.
                                strSql.Append(" vm_reference = '" & theReturn.Split("|"c)(1).Trim.Replace("'", "''") & "' ")
                                strSql.Append(" WHERE DOC_ENTRY = '" & SqlText(aThisRow("DOC_ENTRY")) & "'")
                                strSql.Append(" AND SYSTEM_COMPANY_ID = '" & SqlText(aThisRow("SYSTEM_COMPANY_ID")) & "'")
                                MyLog.Log(strSql.ToString)
                                ' Status '1' records the payment as posted. Whether it then drops
                                ' out of the pending set depends on the PendingPayments setting
                                ' used by the re-check below.
                                DBManager.ExecuteNonQuery(strSql.ToString, -1)
                                theReturn = "[0] Pago sincronizado exitosamente "
                            Else
                                strSql.Length = 0
                                strSql.Append(" UPDATE " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment ")
                                strSql.Append(" SET esfa_status = '-', ")
                                strSql.Append(" error_code = '1', ")
                                ' Strips the 3-character prefix, removes quotes and keeps at most
                                ' 100 characters. For example, "[1] Cuenta inválida" is stored as
                                ' "Cuenta inválida".
                                strSql.Append(" error_description = '" & Mid(theReturn.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                                strSql.Append(" WHERE DOC_ENTRY = '" & SqlText(aThisRow("DOC_ENTRY")) & "'")
                                strSql.Append(" AND SYSTEM_COMPANY_ID = '" & SqlText(aThisRow("SYSTEM_COMPANY_ID")) & "'")
                                MyLog.Log(strSql.ToString)
                                ' Status '-' with error_code '1' marks the failure. The detailed
                                ' text survives only in this column and in the log.
                                DBManager.ExecuteNonQuery(strSql.ToString, -1)
                                ' The UI gets a generic message, so the detail has to be looked up
                                ' in the table or the log.
                                theReturn = "[1] Error en pago "
                            End If

                            WriteToUi(theReturn)

' Every skipped payment jumps here. Anything placed between this label and Next would also run for
' skipped payments.
NextPayment:
                        Next

                    End If

                    ' A deposit with a payment still pending (skipped above) stays pending, so a later
                    ' run posts that payment and then the deposit. Failed payments don't hold it.
                    Dim DsLeft As DataSet = GetPendingPaymentsInst(Row("serie_id"), Row("doc_num"), Row("system_company_id"))
                    ' If this re-query fails, DsLeft is Nothing and the deposit continues on to be
                    ' closed.
                    If DsLeft IsNot Nothing AndAlso DsLeft.Tables("t_payment").Rows.Count > 0 Then Continue For

                    ' The deposit is marked '2' below whatever its payments returned, including
                    ' when none were pending or all failed.
                    Dim PostDep As String = ""
                    ' Only the exact value "1" enables deposit posting. Any other value, or a
                    ' missing setting, records "SIN_DEP|NA" instead.
                    If ConfigurationManager.AppSettings("PostDeposit") = "1" Then
                        'Post Dep EF
                        If Row("CASH_SUM") > 0 Then
                            ' CASH_SUM is compared late-bound as an object, so it must hold a
                            ' numeric value, not DBNull.
                            PostDep = "DEP_EF|" & DoDepositCash(Row)
                        End If

                        'Post Dep CHK
                        If Row("CHECK_SUM") > 0 Then
                            ' Appends to any cash result. With only checks present, the text
                            ' starts with a space: " DEP_CHK|…". With both sums at zero, comments
                            ' stays empty.
                            PostDep = PostDep & " DEP_CHK|" & DoDepositCheck(Row)
                        End If

                    Else
                        PostDep = "SIN_DEP|NA"
                    End If

                    'Building the update statement for the deposit
                    strSql.Length = 0
                    strSql.Append(" UPDATE " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_bank_deposit ")
                    strSql.Append(" SET esfa_status = '2' ")
                    ' Truncation happens before escaping, so doubled quotes can push the stored
                    ' text past 100 characters.
                    strSql.Append(" ,comments = '" & SqlText(Mid(PostDep, 1, 100)) & "' ")
                    strSql.Append(" WHERE SERIE_ID = '" & SqlText(Row("SERIE_ID")) & "'")
                    strSql.Append(" AND DOC_NUM = '" & SqlText(Row("DOC_NUM")) & "'")
                    strSql.Append(" AND SYSTEM_COMPANY_ID = '" & SqlText(Row("SYSTEM_COMPANY_ID")) & "'")

                    ' The UI reports the deposit as processed before the UPDATE runs. If the
                    ' update then throws, the outer Catch ends the run.
                    WriteToUi("Depósito totalmente procesado " & Row("serie_id") & "-" & Row("doc_num"))
                    DBManager.ExecuteNonQuery(strSql.ToString, -1)

                Next
            Else
                ' Nothing is pending, but the run still returns the "[0]" summary below.
                MyLog.Log("No hay depósitos que realizar")
            End If
            ' Reached even when individual payments or deposits failed, because those failures are
            ' recorded in the tables, not returned.
            theReturn = "[0] Sincronizacion de pagos finalizado"

        Catch ex As Exception
            MyLog.LogError(ex, "syncPayments")
            ' An unexpected exception stops the remaining deposits. UPDATEs already executed stay
            ' in place.
            theReturn = "[1] " & ex.Message
        End Try
        Return theReturn

    End Function

    '@Interfaced
    Public Function GetPendingDepositsInst() As DataSet

        Dim strSql As New StringBuilder
        Dim ds As New DataSet

        Try

            ' Each deposit row gains the GLAccount from its bank account and the Vendedor_id of
            ' its user. The caller passes GLAccount to SendPayment and builds the payment
            ' reference from bank_id, account_num and receipt_num.
            strSql.Append(" select DISTINCT A.* , B.GLAccount, C.Vendedor_id ")
            strSql.Append(" from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_BANK_DEPOSIT A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_account B, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user C ")
            ' Only deposits at status '0' are read. Closing a deposit sets '2', which keeps it out
            ' of later runs.
            strSql.Append(" where ESFA_STATUS = '0' ")
            strSql.Append(" AND A.ACCOUNT_NUM = B.account_id ")
            strSql.Append(" AND A.user_id = C.user_id ")

            MyLog.Log("GetPendingDepositsInst|" & strSql.ToString)
            ' The table is named t_bank_deposit because the caller looks it up by that exact name.
            ds.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "t_bank_deposit", -1))

        Catch ex As Exception
            ' Any error returns Nothing, which the caller reports as a failed sync.
            MyLog.LogError(ex, "GetPendingDepositsInst")
            ds = Nothing
        End Try

        Return ds
    End Function

    '@Interfaced
    Friend Function GetPendingPaymentsInst(ByVal depSerie As String, ByVal depNum As String, ByVal company_id As String) As DataSet

        Dim strSql As New StringBuilder
        Dim ds As New DataSet

        Try
            ' The parameters are escaped here, so they are concatenated directly into the literals
            ' below.
            depSerie = If(depSerie, "").Replace("'", "''")
            company_id = If(company_id, "").Replace("'", "''")
            depNum = If(depNum, "").Replace("'", "''")

            ' A payment can be tied to the deposit through its invoice lines, its transfer lines
            ' or its check lines. The three SELECTs cover each link, and UNION merges them so a
            ' payment found through several links appears once.
            strSql.Append(" SELECT DISTINCT A.*,  D.Vendedor_id from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment_invoices B, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user D ")
            strSql.Append(" WHERE B.DEP_DOC_NUM = '" & depNum & "' ")
            strSql.Append(" AND B.DEP_SERIE = '" & depSerie & "' ")
            strSql.Append(" AND A.DOC_ENTRY = B.DOC_ENTRY ")
            strSql.Append(" AND A.SYSTEM_COMPANY_ID = '" & company_id & "' ")
            ' The PendingPayments setting is inserted verbatim inside IN (...), so it must already
            ' be a valid SQL value list. It also decides which statuses the caller's re-check
            ' treats as still open.
            strSql.Append(" AND A.ESFA_STATUS IN (" & ConfigurationManager.AppSettings("PendingPayments") & ") ")
            ' The inner join to t_user drops any payment whose SLP_CODE has no matching user.
            strSql.Append(" AND A.SLP_CODE = D.USER_ID ")

            strSql.Append(" UNION  ")

            strSql.Append(" SELECT DISTINCT A.*, D.Vendedor_id from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_X_DEPOSIT B, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user D ")
            strSql.Append(" WHERE B.DEP_DOC_NUM = '" & depNum & "' ")
            strSql.Append(" AND B.DEP_SERIE = '" & depSerie & "' ")
            strSql.Append(" AND A.DOC_ENTRY = B.DOC_ENTRY ")
            strSql.Append(" AND A.SYSTEM_COMPANY_ID = '" & company_id & "' ")
            strSql.Append(" AND A.ESFA_STATUS IN (" & ConfigurationManager.AppSettings("PendingPayments") & ") ")
            strSql.Append(" AND A.SLP_CODE = D.USER_ID ")

            strSql.Append(" UNION  ")

            strSql.Append(" SELECT DISTINCT A.*,  D.Vendedor_id from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_CHECKS B, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user D ")
            strSql.Append(" WHERE B.DEP_DOC_NUM = '" & depNum & "' ")
            strSql.Append(" AND B.DEP_SERIE = '" & depSerie & "' ")
            strSql.Append(" AND A.DOC_ENTRY = B.DOC_ENTRY ")
            strSql.Append(" AND A.SYSTEM_COMPANY_ID = '" & company_id & "' ")
            strSql.Append(" AND A.ESFA_STATUS IN (" & ConfigurationManager.AppSettings("PendingPayments") & ") ")
            strSql.Append(" AND A.SLP_CODE = D.USER_ID ")

            MyLog.Log("GetPendingPaymentsInst|" & strSql.ToString)
            ' Named t_payment for both the main loop and the DsLeft re-check.
            ds.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "t_payment", -1))

        Catch ex As Exception
            MyLog.LogError(ex, "GetPendingPaymentsInst")
            ds = Nothing
        End Try
        Return ds
    End Function

    '@Interfaced
    Friend Function GetPaymentInvoicesInst(ByVal theDocEntry As String, ByVal theCompany As String) As DataSet

        Dim strSql As New StringBuilder
        Dim ds As New DataSet

        Try
            ' The company is escaped inline, while the doc entry goes through SqlText. Both double
            ' single quotes.
            theCompany = If(theCompany, "").Replace("'", "''")

            ' B.VM_REFERENCE belongs to the paid invoice, not to the payment line. The caller
            ' treats it as proof that the invoice already exists in SAP.
            strSql.Append(" select A.*, B.VM_REFERENCE, C.vendedor_id as Vendedor_id ")
            strSql.Append(" from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment_invoices A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_invoice B, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user C ")
            strSql.Append(" where A.DOC_ENTRY = '" & SqlText(theDocEntry) & "' ")
            strSql.Append(" AND A.SYSTEM_COMPANY_ID = '" & theCompany & "' ")
            strSql.Append(" AND A.INV_DOC_NUM = B.DOC_NUM ")
            strSql.Append(" AND A.INV_SERIE = B.SERIES ")
            ' The salesperson comes from the invoice's SLP_CODE, not the payment's, so lines of an
            ' invoice without a matching user are dropped.
            strSql.Append(" AND B.SLP_CODE = C.USER_ID ")

            MyLog.Log("GetPaymentInvoicesInst|" & strSql.ToString)
            ds.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "t_payment_invoices", -1))

        Catch ex As Exception
            ' Returns Nothing without logging, and the caller then skips the payment with a
            ' generic message.
            ds = Nothing
        End Try
        Return ds
    End Function

    '@Interfaced
    Friend Function GetPaymentChecksInst(ByVal theDocEntry As String, ByVal theCompany As String) As DataSet

        Dim strSql As New StringBuilder
        Dim ds As New DataSet

        Try
            theCompany = If(theCompany, "").Replace("'", "''")

            ' Check lines link to invoices through INV_DOC_NUM and INV_SERIE, so this VM_REFERENCE
            ' is also the invoice's own.
            strSql.Append(" select A.*, B.VM_REFERENCE, C.vendedor_id as Vendedor_id ")
            strSql.Append(" from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment_checks A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_invoice B,  ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user C ")
            strSql.Append(" where A.DOC_ENTRY = '" & SqlText(theDocEntry) & "' ")
            strSql.Append(" AND A.SYSTEM_COMPANY_ID = '" & theCompany & "' ")
            strSql.Append(" AND A.INV_DOC_NUM = B.DOC_NUM ")
            strSql.Append(" AND A.INV_SERIE = B.SERIES ")
            strSql.Append(" AND B.SLP_CODE = C.USER_ID ")

            MyLog.Log("GetPaymentChecksInst|" & strSql.ToString)
            ' SendPayment receives this table by the name "t_payment_checks".
            ds.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "t_payment_checks", -1))

        Catch ex As Exception
            ' Failure yields Nothing with no log entry, and the caller skips the payment.
            ds = Nothing
        End Try

        Return ds
    End Function

    '@Interfaced
    Friend Function GetPaymentDepositsInst(ByVal theDocEntry As String, ByVal theCompany As String) As DataSet

        Dim strSql As New StringBuilder
        Dim ds As New DataSet

        Try
            theCompany = If(theCompany, "").Replace("'", "''")

            ' Transfer lines are read from t_payment_x_deposit, joined to their invoices the same
            ' way as checks.
            strSql.Append(" select A.*, B.VM_REFERENCE, C.vendedor_id as Vendedor_id  ")
            strSql.Append(" from " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment_x_deposit A, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_invoice B, ")
            strSql.Append(" " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_user C ")
            strSql.Append(" where A.DOC_ENTRY = '" & SqlText(theDocEntry) & "' ")
            strSql.Append(" AND A.SYSTEM_COMPANY_ID = '" & theCompany & "' ")
            strSql.Append(" AND A.INV_DOC_NUM = B.DOC_NUM ")
            strSql.Append(" AND A.INV_SERIE = B.SERIES ")
            strSql.Append(" AND B.SLP_CODE = C.USER_ID ")

            MyLog.Log("GetPaymentDepositsInst|" & strSql.ToString)
            ' The table is named t_payment_deposits, not after its source table, and the caller
            ' uses that name.
            ds.Tables.Add(DBManager.GetDatatable(strSql.ToString, False, "t_payment_deposits", -1))

        Catch ex As Exception
            ' Failure yields Nothing with no log entry, and the caller skips the payment.
            ds = Nothing
        End Try

        Return ds
    End Function

    'Escapes a value for use inside a quoted SQL literal
    Private Shared Function SqlText(ByVal value As Object) As String
        ' Convert.ToString turns Nothing and DBNull.Value into an empty string, and each quote is
        ' doubled. For example, A'B becomes A''B.
        Return Convert.ToString(value).Replace("'", "''")
    End Function

#End Region

End Class
