' Synchronises canceled invoices and payment deposits from the local sales tables to the external
' document system, writing each outcome back to the source rows as status and error columns.
' SyncInvoicesCanceled loads pending invoices and keeps only those marked canceled. For each one
' it resolves the linked credit note, sends it through SendInvoiceCredit, records the result on
' t_invoice, and runs SyncCreditNotes at the end. SyncPayments picks a payment path from the
' SubDeposits setting; on the deposit path, SyncDepositsInst posts each row that GetDepositsInst
' returns. Results pass between steps as strings that start with a bracketed code such as "[0]" or
' "[1]", optionally followed by "|" and a reference, and that prefix decides which UPDATE is
' written.
Imports System.Data.SqlClient
Imports System.Text
Imports [cInt].Esfa
Imports System.Configuration
Imports System.Xml.Serialization
Imports System.Net.Mail

Partial Public Class Sapb1
    Inherits cBase.BaseImplementation


    ''' <summary>
    ''' Returns the fixed "[0] ... finalizado" message once the loop completes, whatever happened to
    ''' individual rows. If an exception escapes the loop it returns "[1] &lt;message&gt;" and
    ''' SyncCreditNotes is not reached. Per-row outcomes live only in t_invoice and the UI messages.
    ''' </summary>
    Public Function SyncInvoicesCanceled() As String
        Dim ret As String = ""
        ' Called outside the Try, so a failure while loading pending invoices propagates to the
        ' caller instead of becoming a "[1]" result.
        Dim dsData As DataSet = GetPendingInvoices()
        ' One builder is shared by every UPDATE below; each branch sets Length = 0 before
        ' appending so statements never concatenate.
        Dim sb As New StringBuilder()
        Try
            Dim _drH As DataRow
            ' An empty t_invoice table skips the loop but still reaches SyncCreditNotes.
            If dsData.Tables("t_invoice").Rows.Count > 0 Then
                MyLog.Log("Total Invoices " & dsData.Tables(0).Rows.Count.ToString())
                Dim flgNoSend As Boolean = False
                For Each _drH In dsData.Tables("t_invoice").Rows
                    ' Reset for every row; it becomes True only after a credit note is found, and
                    ' SendInvoiceCredit is called only when it is True.
                    flgNoSend = False
                    MyLog.Log("Procesando Factura " & _drH("DOC_ENTRY"))

                    ' Rows not marked "Y" fall to the Else with Continue For, so only canceled
                    ' invoices reach the payment, detail and send steps.
                    If _drH("CANCELED") = "Y" Then
                        'Buscar nota de credito asociada.
                        MyLog.Log("Buscando nota de credito para la Factura " & _drH("DOC_ENTRY"))
                        Dim _drCreditNote As DataRow
                        Try
                            ' Each missing link marks the invoice esfa_status '-' with a reason
                            ' and skips to the next row without calling GetCreditNote.
                            If IsDBNull(_drH("target_doc_num")) Then
                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. Campo target_doc_num esta null|" & _drH("DOC_NUM"))
                                ret = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM")

                                sb.Length = 0
                                sb.Append(" UPDATE t_invoice ")
                                sb.Append(" SET esfa_status = '-', ")
                                sb.Append(" error_description = 'No hay nota de credito asociada a esta factura anulada. Campo target_doc_num esta null' ")
                                sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                                sb.Append(" AND system_company_id = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                                MyLog.Log(sb.ToString())
                                DBManager.ExecuteNonQuery(sb.ToString(), -1)

                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM"))
                                Continue For
                            ElseIf IsDBNull(_drH("target_series")) Then
                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. Campo target_series esta null |" & _drH("DOC_NUM"))

                                ret = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM")
                                sb.Length = 0
                                sb.Append(" UPDATE t_invoice ")
                                sb.Append(" SET esfa_status = '-', ")
                                sb.Append(" error_description = 'No hay nota de credito asociada a esta factura anulada. Campo target_series esta null' ")
                                sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                                sb.Append(" AND system_company_id = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                                MyLog.Log(sb.ToString())
                                DBManager.ExecuteNonQuery(sb.ToString(), -1)

                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM"))
                                Continue For
                            End If
                        Catch ex As Exception
                            ' Any exception while reading the target columns, for example a column
                            ' absent from the row, is treated like a null link: the row is marked
                            ' '-' and skipped.
                            WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. Campo target_series esta null |" & _drH("DOC_NUM"))
                            ret = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM")
                            sb.Length = 0
                            sb.Append(" UPDATE t_invoice ")
                            sb.Append(" SET esfa_status = '-', ")
                            sb.Append(" error_description = 'No hay nota de credito asociada a esta factura anulada. Campo target_series/target_doc_num esta null' ")
                            sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                            sb.Append(" AND system_company_id = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                            MyLog.Log(sb.ToString())
                            DBManager.ExecuteNonQuery(sb.ToString(), -1)

                            WriteToUi("[1] No se encontro la nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM"))
                            Continue For
                        End Try

                        ' The credit note is located by the invoice's target document number and
                        ' target series; Nothing means no match.
                        _drCreditNote = GetCreditNote(_drH("target_doc_num"), _drH("target_series"))
                        If IsNothing(_drCreditNote) Then
                            ret = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM")
                            sb.Length = 0
                            sb.Append(" UPDATE t_invoice ")
                            sb.Append(" SET esfa_status = '-', ")
                            sb.Append(" error_description = 'No se encontro la nota de credito asociada a esta factura anulada.' ")
                            sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                            sb.Append(" AND system_company_id = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                            MyLog.Log(sb.ToString())
                            DBManager.ExecuteNonQuery(sb.ToString(), -1)

                            WriteToUi("[1] No se encontro la nota de credito asociada a esta factura anulada. |" & _drH("DOC_NUM"))
                            Continue For
                        Else
                            ' Reaching here means a credit note exists, which is the condition
                            ' that allows the send further down.
                            flgNoSend = True
                        End If
                    Else
                        Continue For
                    End If

                    '-Buscar pagos asociados con la factura--------------------------------------------------
                    Dim dsPagos As DataSet
                    Dim flgEnviarFactura As Boolean = True
                    MyLog.Log("Buscando pagos para la Factura " & _drH("DOC_ENTRY"))
                    ' Because the condition below joins its tests with And rather than AndAlso,
                    ' all three table lookups run for any OBJECT_TYPE other than "2". GetInvPagos
                    ' must therefore return T_PAYMENT_INVOICES, T_PAYMENT_X_DEPOSIT and
                    ' T_PAYMENT_CHECKS, or the lookup fails into the outer Catch.
                    dsPagos = GetInvPagos(_drH("DOC_NUM"), _drH("SERIES"))

                    'Si el objeto es nota de crédito nose pide la infomacion fiscal 
                    If _drH("OBJECT_TYPE").ToString() = "2" Then
                        MyLog.Log("Factura credito encontrada DocEntry: " & _drH("DOC_ENTRY"))
                    ElseIf flgNoSend = False And dsPagos.Tables("T_PAYMENT_INVOICES").Rows.Count = 0 _
                        And dsPagos.Tables("T_PAYMENT_X_DEPOSIT").Rows.Count = 0 _
                        And dsPagos.Tables("T_PAYMENT_CHECKS").Rows.Count = 0 Then
                        'Tratar factura como autoFinanciada.
                        ret = "[2] Factura no tiene pagos asociados |" & _drH("DOC_NUM")
                        MyLog.Log("No hay pagos asociados para la Factura " & _drH("DOC_ENTRY"))
                        flgEnviarFactura = False
                    End If

                    MyLog.Log("Buscando detalle de la Factura " & _drH("DOC_ENTRY"))
                    ' Detail is keyed by DOC_ENTRY plus company. Emptiness is tested on Tables(0),
                    ' while the send uses the "t_invoice_row" table.
                    Dim dsDetalle As DataSet = GetInvoiceDetail(_drH("DOC_ENTRY"), _drH("SYSTEM_COMPANY_ID"))
                    ' An empty detail leaves ret as "[1] ..." and the row falls through to the
                    ' generic error UPDATE, marking it '-' with error_code 1.
                    If dsDetalle.Tables(0).Rows.Count = 0 Then
                        ret = "[1] No se encontro detalle para esta factura (" & _drH("DOC_ENTRY") & "," & _drH("SYSTEM_COMPANY_ID") & ")"
                        MyLog.Log("No se encontro detalle para la Factura " & _drH("DOC_ENTRY"))

                    Else

                        ' Status "7" marks a retry. If the system already holds a document with
                        ' this series and number, its entry is reused as the result and nothing is
                        ' sent again. For example, if series 10 and number 500 already exist as
                        ' entry 8123, ret becomes "[0] Factura enviada |8123", and 8123 is later
                        ' stored in vm_reference.
                        If _drH("esfa_status") = "7" Then
                            WriteToUi("Intentando Reenvío de Factura " & _drH("series") & "-" & _drH("doc_num") & "....")
                            Dim docEntry As String = GetSapDocEntry(_drH("series"), _drH("doc_num"))

                            If docEntry <> "" Then
                                MyLog.Log("factura ya existente " & _drH("series") & "-" & _drH("doc_num"))
                                WriteToUi("factura ya existente " & _drH("series") & "-" & _drH("doc_num"))
                                ret = "[0] Factura enviada |" & docEntry
                                flgEnviarFactura = False
                            End If
                        End If

                        ' A send happens only when no duplicate was found on retry and a credit
                        ' note was found; otherwise ret keeps whatever the earlier steps set.
                        If flgEnviarFactura Then
                            If flgNoSend Then
                                MyLog.Log("Enviando a Sap la Factura cancelada" & _drH("DOC_ENTRY"))
                                ret = SendInvoiceCredit(_drH, dsDetalle.Tables("t_invoice_row"))
                            End If
                        End If
                    End If

                    ' The first three characters select the outcome branch, so every path that
                    ' reaches here must leave ret at least three characters long.
                    If ret.Substring(0, 3) = "[0]" Then
                        ' On success with no prior error, the text after the first "|" becomes
                        ' vm_reference and the invoice is marked '1'. A "[0]" result without "|"
                        ' makes Split(...)(1) throw, and the outer Catch then stops the whole run.
                        If IsDBNull(_drH("error_code")) Then

                            sb.Length = 0
                            sb.Append(" UPDATE t_invoice ")
                            sb.Append(" SET esfa_status = '1', ")
                            sb.Append(" vm_reference = '" & QuoteSqlValue(ret.Split("|")(1).Trim()) & "' ")

                            sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                            sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                            MyLog.Log(sb.ToString())
                            DBManager.ExecuteNonQuery(sb.ToString(), -1)

                            ret = "[0] Factura sincronizada exitosamente "
                        ElseIf _drH("error_code") = "9" Then
                            sb.Length = 0
                            sb.Append(" UPDATE t_invoice ")
                            sb.Append(" SET error_code = '',esfa_status = '1' ")
                            sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                            sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                            MyLog.Log(sb.ToString())
                            DBManager.ExecuteNonQuery(sb.ToString(), -1)

                            ret = "[0] Pago de la Factura sincronizada exitosamente."
                        End If

                    ElseIf ret.Substring(0, 3) = "[2]" Then
                        ' "[2]" only records the description; esfa_status and error_code keep
                        ' their current values.
                        sb.Length = 0
                        sb.Append(" UPDATE t_invoice ")
                        ' Substring(3) drops the code, Trim removes the leading space, single
                        ' quotes are stripped so the text cannot close the SQL literal, and Mid
                        ' keeps at most 100 characters. For example, "[2] Factura no tiene pagos
                        ' asociados |45" is stored as "Factura no tiene pagos asociados |45".
                        sb.Append(" SET error_description = '" & Mid(ret.Substring(3).Trim().Replace("'", ""), 1, 100) & "' ")
                        sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                        sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                        MyLog.Log(sb.ToString())

                        DBManager.ExecuteNonQuery(sb.ToString(), -1)
                        WriteToUi(ret)
                    ElseIf ret.Substring(0, 3) = "[9]" Then
                        sb.Length = 0

                        sb.Append(" UPDATE t_invoice ")
                        ' Stores error_code '9' with the description; a later "[0]" for the same
                        ' invoice is what clears that code back to empty.
                        sb.Append(" SET error_code = '9', error_description = '" & Mid(ret.Substring(3).Trim().Replace("'", ""), 1, 100) & "' ")
                        sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                        sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                        MyLog.Log(sb.ToString())
                        DBManager.ExecuteNonQuery(sb.ToString(), -1)
                        WriteToUi(ret)
                    Else
                        ' Every other prefix, including "[1]" from any earlier step, marks the
                        ' invoice '-' with error_code '1'.
                        sb.Length = 0

                        sb.Append(" UPDATE t_invoice ")
                        sb.Append(" SET esfa_status = '-', ")
                        sb.Append(" error_code = '1', ")
                        sb.Append(" error_description = '" & Mid(ret.Substring(3).Trim().Replace("'", ""), 1, 100) & "' ")
                        sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(_drH("DOC_ENTRY")) & "'")
                        sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(_drH("SYSTEM_COMPANY_ID")) & "'")
                        MyLog.Log(sb.ToString())
                        DBManager.ExecuteNonQuery(sb.ToString(), -1)
                        WriteToUi(ret)
                    End If
                Next
            End If

            MyLog.Log("Sincronizacion de facturas finalizado")
            ' Overwrites the last row's result, so the return value reports the run as a whole
            ' rather than any single invoice.
            ret = "[0] Sincronizacion de facturas finalizado"
            ' Runs only after the invoice loop completes without an escaping exception; its return
            ' value is discarded.
            SyncCreditNotes()
        Catch ex As Exception
            ret = "[1] " & ex.Message
            MyLog.LogError(ex, "synInvoices")
        End Try
        Return ret
    End Function


    ''' <summary>
    ''' Adds no behaviour; the base implementation handles sales orders unchanged.
    ''' </summary>
    Public Overrides Function SyncSalesOrders() As String
        Return MyBase.SyncSalesOrders()
    End Function

    Public Overrides Function SyncPayments() As String
        ' A setting of exactly "1" selects the sub-deposit path. Any other value, or a missing
        ' setting, runs payments first and deposits second, and only the payment result is
        ' returned.
        If ConfigurationManager.AppSettings("SubDeposits") = "1" Then
            Return SyncPaymentsSubDep()
        Else
            Dim ret As String
            ret = SyncPaymentsDepInst()
            SyncDepositsInst()
            Return ret
        End If
    End Function

    ''' <summary>
    ''' Loads payment-to-deposit rows for payments still at status 0 whose invoice is already synced
    ''' (status 1) and still open ('O') in OINV. The rows go into a single "t_payment_deposits"
    ''' table ordered by payment DOC_ENTRY. A payment with several deposit rows appears once per
    ''' row. Returns Nothing on any failure.
    ''' </summary>
    Friend Function GetDepositsInst() As DataSet
        Dim sb As New StringBuilder
        Dim ds As New DataSet
        Try
            ' The two queries differ only in how OINV is reached: through the configured linked
            ' server with a bracketed four-part name, or directly through the DIdbName database on
            ' the same server.
            If (Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SAPLinkServer"))) Then
                ' Payment columns are aliased with a "p_"/"P_" prefix so they do not collide with
                ' the DOC_ENTRY and other columns that E.* brings from T_PAYMENT_X_DEPOSIT.
                sb.Append(" SELECT E.*, F.VM_REFERENCE, A.ESFA_STATUS as p_ESFA_STATUS, C.vendedor_id AS Vendedor_id, A.DOC_ENTRY AS P_DOC_ENTRY, A.SYSTEM_COMPANY_ID AS P_SYSTEM_COMPANY_ID, A.hand_written as p_hand_written, A.doc_date as p_doc_date ,A.card_code as p_card_code")
                sb.Append(" FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT A ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_X_DEPOSIT E ON E.DOC_ENTRY = A.DOC_ENTRY ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_INVOICE F ON E.INV_DOC_NUM = F.DOC_NUM AND E.INV_SERIE = F.SERIES ")
                sb.Append(" INNER JOIN [" & ConfigurationManager.AppSettings("SAPLinkServer") & "].[" & ConfigurationManager.AppSettings("DIdbName") & "].dbo.OINV O ON F.VM_REFERENCE = O.DocEntry ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_USER C ON F.SLP_CODE = C.USER_ID ")
                sb.Append(" WHERE A.ESFA_STATUS = 0 AND F.ESFA_STATUS = 1 AND o.DocStatus = 'O' ")
                sb.Append(" ORDER BY A.DOC_ENTRY ")
                MyLog.Log("GetPaymentDepositsInst|" & sb.ToString())

                ds.Tables.Add(DBManager.GetDatatable(sb.ToString(), False, "t_payment_deposits", -1))

            Else
                sb.Append(" SELECT E.*, F.VM_REFERENCE, A.ESFA_STATUS as p_ESFA_STATUS, C.vendedor_id AS Vendedor_id, A.DOC_ENTRY AS P_DOC_ENTRY, A.SYSTEM_COMPANY_ID AS P_SYSTEM_COMPANY_ID, A.hand_written as p_hand_written, A.doc_date as p_doc_date ,A.card_code as p_card_code")
                sb.Append(" FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT A ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_X_DEPOSIT E ON E.DOC_ENTRY = A.DOC_ENTRY ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_INVOICE F ON E.INV_DOC_NUM = F.DOC_NUM AND E.INV_SERIE = F.SERIES ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("DIdbName") & ".dbo.OINV O ON F.VM_REFERENCE = O.DocEntry ")
                sb.Append(" INNER JOIN " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_USER C ON F.SLP_CODE = C.USER_ID ")
                sb.Append(" WHERE A.ESFA_STATUS = 0 AND F.ESFA_STATUS = 1 AND o.DocStatus = 'O' ")
                sb.Append(" ORDER BY A.DOC_ENTRY ")
                MyLog.Log("GetPaymentDepositsInst|" & sb.ToString())

                ds.Tables.Add(DBManager.GetDatatable(sb.ToString(), False, "t_payment_deposits", -1))
            End If

        Catch ex As Exception
            MyLog.LogError(ex, "GetDepositsInst")
            WriteToUi("[1] " & ex.Message)
            ' The error is logged and shown before returning Nothing; SyncDepositsInst checks for
            ' Nothing before touching the tables.
            ds = Nothing
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Posts each deposit row returned by GetDepositsInst and writes the outcome to t_payment in
    ''' the eSFADB database. Returns a fixed "[0] ... finalizado" message after the loop, or "[1]
    ''' &lt;message&gt;" if an exception escapes.
    ''' </summary>
    Friend Function SyncDepositsInst() As String

        Dim ret As String
        Dim sb As New StringBuilder
        Try
            Dim ds As DataSet = GetDepositsInst()
            If Not ds Is Nothing AndAlso ds.Tables("t_payment_deposits").Rows.Count > 0 Then
                WriteToUi("Total de Depositos " & ds.Tables("t_payment_deposits").Rows.Count.ToString())

                For Each p In ds.Tables("t_payment_deposits").Rows
                    ' Rows whose payment status in the loaded data is not "0" are skipped with no
                    ' UPDATE and no UI message.
                    If Not p.item("p_ESFA_STATUS") = "0" Then
                        Continue For
                    Else
                        ' The same row is passed as both of the first two arguments, together with
                        ' its DEPOSIT_NUM.
                        ret = SendPaymentDepositInst(p, p, p("DEPOSIT_NUM"))
                        MyLog.Log(ret)
                    End If

                    ' As in the invoice path, a "[0]" result must carry a reference after "|",
                    ' otherwise indexing (1) throws and the outer Catch ends the loop.
                    If ret.Substring(0, 3) = "[0]" Then

                        sb.Length = 0
                        sb.Append(" UPDATE " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment ")
                        sb.Append(" SET esfa_status = '1', ")
                        sb.Append(" vm_reference = '" & QuoteSqlValue(ret.Split("|")(1).Trim()) & "' ")
                        sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(p.Item("P_DOC_ENTRY")) & "'")
                        sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(p.Item("P_SYSTEM_COMPANY_ID")) & "'")
                        MyLog.Log(sb.ToString())

                        DBManager.ExecuteNonQuery(sb.ToString(), -1)

                        ' The success reference is stored in vm_reference before ret is replaced
                        ' by the message shown to the user.
                        ret = "[0] Pago sincronizado exitosamente "

                    Else
                        ' Any result other than "[0]" marks the payment '-' with error_code '1'
                        ' and stores the first 100 characters of the message, with the code and
                        ' quotes removed.
                        sb.Length = 0
                        sb.Append(" UPDATE " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_payment ")
                        sb.Append(" SET esfa_status = '-', ")
                        sb.Append(" error_code = '1', ")
                        sb.Append(" error_description = '" & Mid(ret.Substring(3).Trim().Replace("'", ""), 1, 100) & "' ")
                        sb.Append(" WHERE DOC_ENTRY = '" & QuoteSqlValue(p.Item("P_DOC_ENTRY")) & "'")
                        sb.Append(" AND SYSTEM_COMPANY_ID = '" & QuoteSqlValue(p.Item("P_SYSTEM_COMPANY_ID")) & "'")
                        MyLog.Log(sb.ToString())

                        DBManager.ExecuteNonQuery(sb.ToString(), -1)
                        ' The detailed text has already been stored in error_description, so the
                        ' UI receives only this generic message.
                        ret = "[1] Error en pago con deposito"

                    End If
                    WriteToUi(ret)
                Next
            Else
                MyLog.Log("No hay depósitos que realizar")

            End If

            ' Replaces the last row's result, so individual failures are visible only in t_payment
            ' and the UI messages.
            ret = "[0] Sincronizacion de pagos con depositos finalizado"

        Catch ex As Exception
            MyLog.LogError(ex, "SyncDepositsInst")
            ret = "[1] " & ex.Message
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Doubles each single quote so a value stays inside the quoted SQL literal it is appended to;
    ''' for example, A'B becomes A''B. Convert.ToString lets row fields of any type be passed in
    ''' directly.
    ''' </summary>
    Private Shared Function QuoteSqlValue(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

End Class
