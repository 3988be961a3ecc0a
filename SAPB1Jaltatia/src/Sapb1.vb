' Sends pending invoices from the t_invoice table to SAP and writes each row's outcome back to
' that table, and to a t_payment table in the database named by the eSFADB app setting.
' SyncInvoices first runs SyncInvoicesCanceled, then for each pending row checks cancellation and
' its credit note, looks up payments, loads the detail lines, and either sends the invoice with
' SendInvoiceCredit, creates its payment with CrearPagoFactura, or does both. Each helper returns
' a string whose first three characters are a bracketed code such as [0], [2], [5] or [9],
' optionally followed by "|" and a reference. A final block per row maps that code onto
' esfa_status, error_code, error_description and vm_reference, and a row given error_code 9 takes
' a different branch when it is processed again. SqlLiteral escapes the values spliced into the
' SQL text.
Imports System.Text
Imports cBase
Imports cBase.mdlEnums
Imports System.Configuration

Partial Public Class Sapb1
    Inherits BaseImplementation

    ''' <summary>
    ''' Returns only an overall status: [0] when the loop completes, or [1] with the exception
    ''' message when an exception escapes the per-row handling. Per-row outcomes go to the log, the
    ''' UI and t_invoice, not to the return value, and an exception in one row stops every row after
    ''' it.
    ''' </summary>
    Public Overrides Function SyncInvoices() As String
        Dim sResult As String = ""

        ' Cancelled invoices are handled by SyncInvoicesCanceled before the pending set is read,
        ' and its result is discarded.
        SyncInvoicesCanceled()

        ' The result must contain a table named t_invoice, and the count logged below reads
        ' Tables(0), so that table is expected to be the first one.
        Dim DBData As DataSet = GetPendingInvoices()
        ' One StringBuilder is reused for every UPDATE, and each statement clears it with Length =
        ' 0 first, otherwise it would be prefixed by the previous statement's text.
        Dim SQLBuffer As New StringBuilder
        Dim DrInv As DataRow

        Try
            If DBData.Tables("t_invoice").Rows.Count > 0 Then

                cls_helper.MyLog.Log("Total Invoices " & DBData.Tables(0).Rows.Count.ToString)
                Dim bCancelado As Boolean = False
                Dim bProcesado As Boolean = False

                For Each DrInv In DBData.Tables("t_invoice").Rows
                    ' Per-row state is reset on each pass so that a result or flag cannot carry
                    ' over from the previous invoice. bProcesado starts True, so the status block
                    ' at the end runs for every row that is not skipped with Continue For.
                    sResult = ""
                    bCancelado = False
                    bProcesado = True
                    cls_helper.MyLog.Log("Procesando Factura " & DrInv("DOC_ENTRY"))

                    ' A cancelled invoice must name its credit note through target_doc_num and
                    ' target_series. A missing piece marks the row with esfa_status '-' and skips
                    ' the rest of the loop body, so nothing is sent and the final status block
                    ' does not run.
                    If DrInv("CANCELED") = "Y" Then
                        cls_helper.MyLog.Log("Buscando nota de credito para la Factura " & DrInv("DOC_ENTRY"))

                        Try
                            If IsDBNull(DrInv("target_doc_num")) Then
                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. Campo target_doc_num esta null|" & DrInv("DOC_NUM"))
                                sResult = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM")
                                SQLBuffer.Length = 0
                                SQLBuffer.Append(" UPDATE t_invoice ")
                                SQLBuffer.Append(" SET esfa_status = '-', ")
                                SQLBuffer.Append(" error_description = 'No hay nota de credito asociada a esta factura anulada. Campo target_doc_num esta null' ")
                                ' SqlLiteral doubles apostrophes, so a DOC_ENTRY of O'1 is written
                                ' as 'O''1' inside the quoted literal.
                                SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                                SQLBuffer.Append(" AND system_company_id = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                                cls_helper.MyLog.Log(SQLBuffer.ToString)
                                DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM"))
                                Continue For
                            End If

                            If IsDBNull(DrInv("target_series")) Then
                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. Campo target_series esta null |" & DrInv("DOC_NUM"))
                                sResult = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM")
                                SQLBuffer.Length = 0
                                SQLBuffer.Append(" UPDATE t_invoice ")
                                SQLBuffer.Append(" SET esfa_status = '-', ")
                                SQLBuffer.Append(" error_description = 'No hay nota de credito asociada a esta factura anulada. Campo target_series esta null' ")
                                SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                                SQLBuffer.Append(" AND system_company_id = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                                cls_helper.MyLog.Log(SQLBuffer.ToString)
                                DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM"))
                                Continue For
                            End If

                        Catch ex As Exception
                            ' Reached when reading either column throws, for example when the
                            ' result set lacks the column, and records the same '-' status as the
                            ' null cases.
                            WriteToUi("[1] No hay nota de credito asociada a esta factura anulada. Campo target_series esta null |" & DrInv("DOC_NUM"))
                            sResult = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM")
                            SQLBuffer.Length = 0
                            SQLBuffer.Append(" UPDATE t_invoice ")
                            SQLBuffer.Append(" SET esfa_status = '-', ")
                            SQLBuffer.Append(" error_description = 'No hay nota de credito asociada a esta factura anulada. Campo target_series/target_doc_num esta null' ")
                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                            SQLBuffer.Append(" AND system_company_id = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                            WriteToUi("[1] No se encontro la nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM"))
                            Continue For
                        End Try

                        ' The credit note is looked up by the target number and series, and only a
                        ' Nothing result is acted on here.
                        Dim drNC As DataRow = GetCreditNote(DrInv("target_doc_num"), DrInv("target_series"))
                        If IsNothing(drNC) Then
                            sResult = "[1] No se encontro la nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM")
                            SQLBuffer.Length = 0
                            SQLBuffer.Append(" UPDATE t_invoice ")
                            SQLBuffer.Append(" SET esfa_status = '-', ")
                            SQLBuffer.Append(" error_description = 'No se encontro la nota de credito asociada a esta factura anulada.' ")
                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                            SQLBuffer.Append(" AND system_company_id = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                            WriteToUi("[1] No se encontro la nota de credito asociada a esta factura anulada. |" & DrInv("DOC_NUM"))
                            Continue For
                        End If
                        ' A cancelled invoice skips the no-payment check below and is sent with
                        ' SendInvoiceCredit.
                        bCancelado = True
                    End If


                    ' bPagar gates every SAP call below. It becomes False when there is nothing to
                    ' pay or when the invoice is found to exist in SAP already.
                    Dim bPagar As Boolean = True
                    cls_helper.MyLog.Log("Buscando pagos para la Factura " & DrInv("DOC_ENTRY"))
                    ' Payments are keyed by DOC_NUM and SERIES, not DOC_ENTRY. The tables
                    ' T_PAYMENT_INVOICES, T_PAYMENT_X_DEPOSIT and T_PAYMENT_CHECKS must all be
                    ' present, because the check below uses And rather than AndAlso, so all three
                    ' Rows counts are read even for a cancelled invoice.
                    Dim DrPayments As DataSet = GetInvPagos(DrInv("DOC_NUM"), DrInv("SERIES"))

                    ' OBJECT_TYPE 2 invoices are exempt from the payment requirement and go
                    ' straight to sending.
                    If DrInv("OBJECT_TYPE").ToString = "2" Then

                        cls_helper.MyLog.Log("Factura credito encontrada DocEntry: " & DrInv("DOC_ENTRY"))

                    ElseIf bCancelado = False And DrPayments.Tables("T_PAYMENT_INVOICES").Rows.Count = 0 And DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows.Count = 0 And DrPayments.Tables("T_PAYMENT_CHECKS").Rows.Count = 0 Then
                        ' With no rows in any of the three payment tables, this [9] result stands
                        ' unless the resend check below overwrites it. The final block turns [9]
                        ' into error_code '9', so the row goes through the error_code 9 branch the
                        ' next time it is processed.
                        sResult = "[9] Factura no tiene pagos asociados |" & DrInv("DOC_NUM")       'Factura no tiene pagos asociados
                        cls_helper.MyLog.Log("No hay pagos asociados para la Factura " & DrInv("DOC_ENTRY"))
                        bPagar = False
                    End If

                    cls_helper.MyLog.Log("Buscando detalle de la Factura " & DrInv("DOC_ENTRY"))
                    ' Detail lines are read as t_invoice_row, but emptiness is judged by
                    ' Tables(0).
                    Dim DBInvData As DataSet = GetInvoiceDetail(DrInv("DOC_ENTRY"), DrInv("SYSTEM_COMPANY_ID"))

                    ' Without detail lines nothing is sent, and the [1] result falls to the final
                    ' Else, which sets esfa_status '-' and error_code '1'.
                    If DBInvData.Tables(0).Rows.Count = 0 Then
                        sResult = "[1] No se encontro detalle para esta factura (" & DrInv("DOC_ENTRY") & "," & DrInv("SYSTEM_COMPANY_ID") & ")" '1 error
                        cls_helper.MyLog.Log("No se encontro detalle para la Factura " & DrInv("DOC_ENTRY"))
                    Else
                        '2020-08-18 , Chequear primero si existe la factura por series y doc_num para actualizar solo el estado
                        If DrInv("esfa_status") = "7" Then
                            WriteToUi("Intentando Reenvío de Factura " & DrInv("series") & "-" & DrInv("doc_num") & "....")
                            Dim existingDocEntry As String = GetSapDocEntry(DrInv("series"), DrInv("doc_num"))
                            If existingDocEntry <> "" Then
                                cls_helper.MyLog.Log("factura ya existente " & DrInv("series") & "-" & DrInv("doc_num"))
                                WriteToUi("factura ya existente " & DrInv("series") & "-" & DrInv("doc_num"))
                                ' An existing document counts as success, and its DocEntry becomes
                                ' the reference that the final block stores: '[0] Factura enviada
                                ' |1234' puts 1234 into vm_reference.
                                sResult = "[0] Factura enviada |" & existingDocEntry
                                bPagar = False
                            End If
                        End If

                        If bPagar Then
                            ' Cancelled, OBJECT_TYPE 2 and error-free invoices all go through
                            ' SendInvoiceCredit; only the error_code branches below differ.
                            If bCancelado Then
                                cls_helper.MyLog.Log("Enviando a Sap la Factura cancelada" & DrInv("DOC_ENTRY"))
                                sResult = SendInvoiceCredit(DrInv, DBInvData.Tables("t_invoice_row"))
                            Else
                                If DrInv("OBJECT_TYPE").ToString = "2" Then
                                    cls_helper.MyLog.Log("Enviando a Sap la Factura Credito" & DrInv("DOC_ENTRY"))
                                    WriteToUi("Enviando a Sap la Factura Credito" & DrInv("DOC_ENTRY"))
                                    sResult = SendInvoiceCredit(DrInv, DBInvData.Tables("t_invoice_row"))
                                ElseIf IsDBNull(DrInv("error_code")) Then
                                    cls_helper.MyLog.Log("Enviando a Sap la Factura " & DrInv("DOC_ENTRY"))
                                    sResult = SendInvoiceCredit(DrInv, DBInvData.Tables("t_invoice_row"))
                                ElseIf DrInv("error_code") = "9" Then  ' 9: Error en el procesamiento de 1 o mas pagos asignados 
                                    ' No vm_reference means no SAP reference is stored for this
                                    ' invoice yet. The invoice is therefore sent first and paid
                                    ' only if that send returns [0].
                                    If IsDBNull(DrInv("vm_reference")) Then
                                        cls_helper.MyLog.Log("Enviando a Sap la Factura, para luego procesar el pago" & DrInv("DOC_ENTRY"))
                                        sResult = SendInvoiceCredit(DrInv, DBInvData.Tables("t_invoice_row"))

                                        ' A send that does not return [0] leaves its result for
                                        ' the final block to record.
                                        If sResult.Substring(0, 3) = "[0]" Then
                                            ' bProcesado is cleared while the invoice row is
                                            ' updated right here, before the payment is created,
                                            ' and set again once the payment has been attempted so
                                            ' the final status block records its outcome.
                                            ' If the payment fails, vm_reference is already saved,
                                            ' so when this row is picked up again it takes a
                                            ' payment-only branch
                                            ' instead of sending the invoice a second time.
                                            bProcesado = False
                                            ' The reference is the text after the first '|',
                                            ' trimmed, so '[0] ok | 5678 ' yields '5678'.
                                            Dim sInvRef As String = sResult.Split("|")(1).Trim
                                            SQLBuffer.Length = 0
                                            SQLBuffer.Append(" UPDATE t_invoice ")
                                            SQLBuffer.Append(" SET esfa_status = '1', ")
                                            SQLBuffer.Append(" vm_reference = '" & SqlLiteral(sInvRef) & "' ")
                                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                                            SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)

                                            cls_helper.MyLog.Log("Enviando a Sap el pago de la Factura " & DrInv("DOC_ENTRY"))
                                            cls_helper.MyLog.Log("vm_reference creado  " & sInvRef)
                                            ' sInvRef must parse as an Integer. Otherwise
                                            ' Integer.Parse throws to the outer handler, which
                                            ' ends the run after this row was already set to
                                            ' esfa_status '1' with this vm_reference.
                                            sResult = CrearPagoFactura(DrInv, Integer.Parse(sInvRef))
                                            cls_helper.MyLog.Log("iResult del pago " & sResult)
                                            bProcesado = True
                                            If sResult.Substring(0, 3) = "[0]" Then
                                                Try
                                                    Dim DBPaymentData As New DataSet
                                                    ' The payment record to update is found through the
                                                    ' first non-empty payment table, checked in the
                                                    ' order invoices, deposits, checks. Only that
                                                    ' table's first row supplies DEP_SERIE and
                                                    ' DEP_DOC_NUM.
                                                    If Not DrPayments.Tables("T_PAYMENT_INVOICES") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_INVOICES").Rows.Count > 0 Then
                                                        DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_INVOICES").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_INVOICES").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                                    ElseIf Not DrPayments.Tables("T_PAYMENT_X_DEPOSIT") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows.Count > 0 Then
                                                        DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                                    ElseIf Not DrPayments.Tables("T_PAYMENT_CHECKS") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_CHECKS").Rows.Count > 0 Then
                                                        DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_CHECKS").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_CHECKS").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                                    End If

                                                    ' When no payment table had rows, DBPaymentData is
                                                    ' still a new, empty DataSet, Tables("t_payment") is
                                                    ' Nothing, and the update is skipped.
                                                    If Not DBPaymentData.Tables("t_payment") Is Nothing AndAlso DBPaymentData.Tables("t_payment").Rows.Count > 0 Then
                                                        SQLBuffer.Length = 0
                                                        ' t_payment is qualified with the database named by
                                                        ' the eSFADB app setting, while t_invoice is
                                                        ' resolved in the connection's current database.
                                                        SQLBuffer.Append(" UPDATE " & ConfigurationManager.AppSettings.Item("eSFADB") & ".dbo.t_payment ")
                                                        SQLBuffer.Append(" SET esfa_status = '1', ")
                                                        ' Here the reference after '|' is the payment's,
                                                        ' returned by CrearPagoFactura, not the invoice's.
                                                        SQLBuffer.Append(" vm_reference = '" & SqlLiteral(sResult.Split("|")(1).Trim) & "' ")
                                                        SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DBPaymentData.Tables("t_payment").Rows(0)("DOC_ENTRY")) & "'")
                                                        SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DBPaymentData.Tables("t_payment").Rows(0)("SYSTEM_COMPANY_ID")) & "'")
                                                        cls_helper.MyLog.Log(SQLBuffer.ToString)
                                                        DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                                    End If
                                                Catch ex As Exception
                                                    ' A failure while locating or updating the payment
                                                    ' is only logged, and the invoice is still reported
                                                    ' as paid below.
                                                    cls_helper.MyLog.Log("Error al actualizar el pago de la factura " & DrInv("vm_reference") & ", Error:" & ex.Message)
                                                End Try
                                                ' Putting sInvRef back after '|' makes the final
                                                ' block write the invoice reference, not the payment
                                                ' reference, into t_invoice.vm_reference.
                                                sResult = "[0] Factura pagada |" & sInvRef

                                            End If
                                        Else

                                        End If
                                    Else
                                        cls_helper.MyLog.Log("Enviando a Sap el pago de la Factura " & DrInv("DOC_ENTRY"))
                                        ' Payment-only path: the stored vm_reference identifies
                                        ' the SAP invoice, so the invoice is not sent again.
                                        sResult = CrearPagoFactura(DrInv, DrInv("vm_reference"))
                                        Try
                                            Dim DBPaymentData As New DataSet
                                            If Not DrPayments.Tables("T_PAYMENT_INVOICES") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_INVOICES").Rows.Count > 0 Then
                                                DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_INVOICES").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_INVOICES").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                            ElseIf Not DrPayments.Tables("T_PAYMENT_X_DEPOSIT") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows.Count > 0 Then
                                                DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                            ElseIf Not DrPayments.Tables("T_PAYMENT_CHECKS") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_CHECKS").Rows.Count > 0 Then
                                                DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_CHECKS").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_CHECKS").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                            End If

                                            ' Unlike the send-then-pay branch, the payment row is
                                            ' updated and the result is rewritten only when
                                            ' CrearPagoFactura returned [0]. Otherwise its own
                                            ' code reaches the final block.
                                            If sResult.Substring(0, 3) = "[0]" AndAlso Not DBPaymentData.Tables("t_payment") Is Nothing AndAlso DBPaymentData.Tables("t_payment").Rows.Count > 0 Then
                                                SQLBuffer.Length = 0
                                                SQLBuffer.Append(" UPDATE " & ConfigurationManager.AppSettings.Item("eSFADB") & ".dbo.t_payment ")
                                                SQLBuffer.Append(" SET esfa_status = '1', ")
                                                SQLBuffer.Append(" vm_reference = '" & SqlLiteral(sResult.Split("|")(1).Trim) & "' ")
                                                SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DBPaymentData.Tables("t_payment").Rows(0)("DOC_ENTRY")) & "'")
                                                SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DBPaymentData.Tables("t_payment").Rows(0)("SYSTEM_COMPANY_ID")) & "'")
                                                cls_helper.MyLog.Log(SQLBuffer.ToString)
                                                DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                                ' Rewriting the result with the stored vm_reference
                                                ' stops the final block from storing the payment
                                                ' reference in its place.
                                                sResult = "[0] Factura pagada |" & DrInv("vm_reference").ToString
                                            End If
                                        Catch ex As Exception
                                            ' A failure here is only logged, leaving sResult as
                                            ' CrearPagoFactura returned it.
                                            cls_helper.MyLog.Log("Error al actualizar el pago de la factura " & DrInv("vm_reference") & ", Error:" & ex.Message)
                                        End Try
                                    End If
                                Else
                                    ' Any other non-null error_code also takes the payment-only
                                    ' path, with the same steps as the error_code 9 branch when
                                    ' vm_reference is present.
                                    cls_helper.MyLog.Log("Enviando a Sap el pago de la Factura " & DrInv("DOC_ENTRY"))
                                    sResult = CrearPagoFactura(DrInv, DrInv("vm_reference"))
                                    Try
                                        Dim DBPaymentData As New DataSet
                                        If Not DrPayments.Tables("T_PAYMENT_INVOICES") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_INVOICES").Rows.Count > 0 Then
                                            DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_INVOICES").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_INVOICES").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                        ElseIf Not DrPayments.Tables("T_PAYMENT_X_DEPOSIT") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows.Count > 0 Then
                                            DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_X_DEPOSIT").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                        ElseIf Not DrPayments.Tables("T_PAYMENT_CHECKS") Is Nothing AndAlso DrPayments.Tables("T_PAYMENT_CHECKS").Rows.Count > 0 Then
                                            DBPaymentData = GetPendingPaymentsInst(DrPayments.Tables("T_PAYMENT_CHECKS").Rows(0)("DEP_SERIE"), DrPayments.Tables("T_PAYMENT_CHECKS").Rows(0)("DEP_DOC_NUM"), DrInv("SYSTEM_COMPANY_ID"))
                                        End If

                                        If sResult.Substring(0, 3) = "[0]" AndAlso Not DBPaymentData.Tables("t_payment") Is Nothing AndAlso DBPaymentData.Tables("t_payment").Rows.Count > 0 Then
                                            SQLBuffer.Length = 0
                                            SQLBuffer.Append(" UPDATE " & ConfigurationManager.AppSettings.Item("eSFADB") & ".dbo.t_payment ")
                                            SQLBuffer.Append(" SET esfa_status = '1', ")
                                            SQLBuffer.Append(" vm_reference = '" & SqlLiteral(sResult.Split("|")(1).Trim) & "' ")
                                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DBPaymentData.Tables("t_payment").Rows(0)("DOC_ENTRY")) & "'")
                                            SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DBPaymentData.Tables("t_payment").Rows(0)("SYSTEM_COMPANY_ID")) & "'")
                                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                            sResult = "[0] Factura pagada |" & DrInv("vm_reference").ToString
                                        End If
                                    Catch ex As Exception
                                        cls_helper.MyLog.Log("Error al actualizar el pago de la factura " & DrInv("vm_reference") & ", Error:" & ex.Message)
                                    End Try
                                End If
                            End If
                        End If
                    End If

                    ' Each result reaching this point must start with a three-character code,
                    ' since a shorter string makes Substring(0, 3) throw into the outer handler.
                    If bProcesado Then
                        If sResult.Substring(0, 3) = "[0]" Then
                            ' A [0] result with a null error_code must carry '|' and a reference,
                            ' because Split("|")(1) is read without a check. A [0] result with an
                            ' error_code other than null or 9 updates nothing in t_invoice.
                            If IsDBNull(DrInv("error_code")) Then
                                SQLBuffer.Length = 0
                                SQLBuffer.Append(" UPDATE t_invoice ")
                                SQLBuffer.Append(" SET esfa_status = '1', ")
                                SQLBuffer.Append(" vm_reference = '" & SqlLiteral(sResult.Split("|")(1).Trim) & "' ")
                                SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                                SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                                cls_helper.MyLog.Log(SQLBuffer.ToString)
                                DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                sResult = "[0] Factura sincronizada exitosamente "
                            ElseIf DrInv("error_code") = "9" Then
                                SQLBuffer.Length = 0
                                SQLBuffer.Append(" UPDATE t_invoice ")
                                ' Success clears error_code to an empty string, so the row no
                                ' longer matches the error_code 9 branch when it is processed
                                ' again.
                                SQLBuffer.Append(" SET error_code = '',esfa_status = '1' ")
                                ' The reference is optional here, so vm_reference keeps its value
                                ' when the result has no '|'.
                                If sResult.Split("|").Count > 1 Then
                                    SQLBuffer.Append(" ,vm_reference = '" & SqlLiteral(sResult.Split("|")(1).Trim) & "' ")
                                End If

                                ' Apostrophes are removed rather than doubled, and the text is cut
                                ' to its first 100 characters.
                                SQLBuffer.Append(" ,error_description = '" & Mid(sResult.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                                SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                                SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                                cls_helper.MyLog.Log(SQLBuffer.ToString)
                                DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                                sResult = "[0] Pago de la Factura sincronizada exitosamente."
                            End If
                        ElseIf sResult.Substring(0, 3) = "[2]" Then
                            ' [2] records only the description and leaves esfa_status and
                            ' error_code as they were.
                            SQLBuffer.Length = 0
                            SQLBuffer.Append(" UPDATE t_invoice ")
                            SQLBuffer.Append(" SET error_description = '" & Mid(sResult.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                            SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                            WriteToUi(sResult)
                        ElseIf sResult.Substring(0, 3) = "[5]" Then
                            ' [5] and [9] both set error_code '9', which routes the row into the
                            ' error_code 9 branch when it is processed again.
                            SQLBuffer.Length = 0
                            SQLBuffer.Append(" UPDATE t_invoice ")
                            SQLBuffer.Append(" SET error_code = '9', error_description = '" & Mid(sResult.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                            SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                            WriteToUi(sResult)
                        ElseIf sResult.Substring(0, 3) = "[9]" Then
                            SQLBuffer.Length = 0
                            SQLBuffer.Append(" UPDATE t_invoice ")
                            ' The description is the text after the code, trimmed: '[9] Factura no
                            ' tiene pagos asociados |42' stores 'Factura no tiene pagos asociados
                            ' |42'.
                            SQLBuffer.Append(" SET error_code = '9', error_description = '" & Mid(sResult.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                            SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                            WriteToUi(sResult)
                        Else
                            ' Any other code, including [1] from missing detail lines or a failed
                            ' send, marks the row as failed with esfa_status '-' and error_code
                            ' '1'.
                            SQLBuffer.Length = 0
                            SQLBuffer.Append(" UPDATE t_invoice ")
                            SQLBuffer.Append(" SET esfa_status = '-', ")
                            SQLBuffer.Append(" error_code = '1', ")
                            SQLBuffer.Append(" error_description = '" & Mid(sResult.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                            SQLBuffer.Append(" WHERE DOC_ENTRY = '" & SqlLiteral(DrInv("DOC_ENTRY")) & "'")
                            SQLBuffer.Append(" AND SYSTEM_COMPANY_ID = '" & SqlLiteral(DrInv("SYSTEM_COMPANY_ID")) & "'")
                            cls_helper.MyLog.Log(SQLBuffer.ToString)
                            DBManager.ExecuteNonQuery(SQLBuffer.ToString, -1)
                            WriteToUi(sResult)
                        End If
                    End If
                Next
            End If
            cls_helper.MyLog.Log("Sincronizacion de facturas finalizado")
            ' This value only says the loop completed, since individual failures were already
            ' written row by row.
            sResult = "[0] Sincronizacion de facturas finalizado"
        Catch ex As Exception
            ' An exception that escapes the per-row handling lands here, and every remaining
            ' invoice is skipped.
            sResult = "[1] " & ex.Message
            cls_helper.MyLog.LogError(ex, "synInvoices")
        End Try
        Return sResult
    End Function

    ''' <summary>
    ''' Converts a value to text for a single-quoted SQL literal by doubling each apostrophe, so
    ''' O'Neil becomes O''Neil. It adds no surrounding quotes, so callers wrap the result in '...'.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

End Class
