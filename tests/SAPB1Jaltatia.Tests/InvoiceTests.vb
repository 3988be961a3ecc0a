Imports SAPbobsCOM
Imports Xunit

Public Class InvoiceTests
    Inherits PluginTest

    <Fact>
    Public Sub SyncInvoices_SendsCashAndCreditInvoices_HoldsUnpaidCash_FailsWithoutLines()
        ' Five invoices are set up. 1 is cash and paid, 2 is credit, 3 is cash and unpaid, 4 has
        ' no line but a payment, and 5 is credit with a free item.
        AddInvoice(1, "13")                          ' cash, paid
        AddPayment(1, 1)
        AddInvoice(2, "2")                           ' credit, no payment needed
        AddInvoice(3, "13")                          ' cash, no payment
        AddInvoice(4, "13", withLine:=False)
        AddPayment(4, 4)
        AddInvoice(5, "2")                           ' credit, its one item free
        ' Zeroing both price and base quantity on invoice 5 makes its only line free.
        Sql("eSFA", "UPDATE t_invoice_row SET price = 0, base_qty = 0 WHERE doc_entry = 5")

        Assert.Equal("[0] Sincronizacion de facturas finalizado", Plugin.SyncInvoices())

        Dim invoices = Sent(Of DocumentsClass)("oInvoices")
        ' Only invoices 1, 2 and 5 are posted: 3 is held for want of a payment and 4 fails for
        ' want of a line.
        Assert.Equal(3, invoices.Count)
        ' The free line is sent with a discount of 0.
        Assert.Equal(0.0, invoices(Row("t_invoice", 5)("vm_reference").ToString).Lines.DiscountPercent)
        For Each docEntry In {1, 2}
            Dim doc = invoices(Row("t_invoice", docEntry)("vm_reference").ToString)
            Assert.Equal("1", Row("t_invoice", docEntry)("esfa_status"))
            Assert.Equal("C001", doc.CardCode)
            Assert.Equal(7, doc.SalesPersonCode)
            Assert.Equal(docEntry.ToString, Field(doc, "U_DoctoNoAdmin"))
            Assert.Equal("FS-P" & docEntry, doc.NumAtCard)
            ' The discount is rounded to six places before comparing, so a tiny floating-point
            ' remainder still reads as 0.
            Assert.Equal("IT1|0", Text(Rows(doc.Lines).Single()("ItemCode"), Math.Round(CDbl(Rows(doc.Lines).Single()("DiscountPercent")), 6)))
            ' payment group 4 of the customer: due 30 days after the eSFA due date
            Assert.Equal(New Date(2024, 6, 1), doc.DocDueDate)
        Next
        ' The unpaid cash invoice stays at status 0 with error code 9, to be tried again on a
        ' later run.
        Assert.Equal("0|9", Values("t_invoice", 3, "esfa_status", "error_code"))
        ' The invoice without lines is marked "-" with code 1, and the message names doc entry and
        ' company (4,1).
        Assert.Equal("-|1|No se encontro detalle para esta factura (4,1)", Values("t_invoice", 4, "esfa_status", "error_code", "error_description"))
    End Sub

    <Fact>
    Public Sub SyncInvoices_CancelledInvoice_IsSentWithItsCreditNote_OrMarkedWithoutOne()
        ' Invoice 1 is cancelled and points to credit note NC-50, which is inserted below as doc
        ' entry 9. Invoice 2 is cancelled with no target.
        AddInvoice(1, "13", "canceled = 'Y', target_doc_num = 50, target_series = 'NC'")
        AddInvoice(2, "13", "canceled = 'Y'")
        Sql("eSFA", "INSERT INTO t_credit_note (doc_entry, system_company_id, doc_num, series, base_doc_num, base_series, canceled, hand_written, doc_date, doc_due_date, card_code, slp_code, comments, esfa_status) " &
                    "VALUES (9, '1', 50, 'NC', 1, 'A', 'N', 'N', '2024-05-03', '2024-05-03', 'C001', 'U1', 'anulacion', '0');" &
                    "INSERT INTO t_credit_note_row VALUES (9, '1', 0);" &
                    "INSERT INTO T_FEL VALUES ('NC', 50, 'P50', 'FSN', 'AUT50', '', 'Zona 1', 'Cliente Uno')")

        Assert.Equal("[0] Sincronizacion de facturas finalizado", Plugin.SyncInvoices())

        Dim invoiceKey = Row("t_invoice", 1)("vm_reference").ToString
        Assert.Equal("1", Row("t_invoice", 1)("esfa_status"))
        Assert.True(Sent(Of DocumentsClass)("oInvoices").ContainsKey(invoiceKey))
        Dim note = Row("t_credit_note", 9)
        Assert.Equal("1", note("esfa_status"))
        Dim sentNote = Sent(Of DocumentsClass)("oCreditNotes")(note("vm_reference").ToString)
        ' The credit note refers back to the posted invoice both by OriginalRefNo and by the
        ' BaseEntry of its one line.
        Assert.Equal(invoiceKey, sentNote.OriginalRefNo)
        Assert.Equal(CInt(invoiceKey), Rows(sentNote.Lines).Single()("BaseEntry"))
        Assert.Equal("ANULACION", Field(sentNote, "U_Reversion"))

        ' A cancelled invoice with no target_doc_num fails with a message naming that column.
        Assert.Equal("-|No hay nota de credito asociada a esta factura anulada. Campo target_doc_num esta null", Values("t_invoice", 2, "esfa_status", "error_description"))
    End Sub

    <Fact>
    Public Sub SyncInvoices_Resend_TakesTheErpInvoiceFound_OrSendsAgain()
        ' Status '7' means a resend. Invoice 1 matches ERP invoice 500 by customer, admin series
        ' 'A' and number '1'; invoice 2 matches nothing.
        AddInvoice(1, "13", "esfa_status = '7'")
        AddInvoice(2, "13", "esfa_status = '7'")
        AddPayment(2, 2)
        Sql("SBO_ERP", "INSERT INTO OINV (DocEntry, DocNum, CardCode, DocStatus, PaidToDate, U_DoctoSerieAdmin, U_DoctoNoAdmin) VALUES (500, 900, 'C001', 'O', 0, 'A', '1')")

        Plugin.SyncInvoices()

        ' The match is taken as sent, its ERP key 500 is stored, and no new invoice is posted for
        ' it.
        Assert.Equal("1|500", Values("t_invoice", 1, "esfa_status", "vm_reference"))
        Dim resent = Sent(Of DocumentsClass)("oInvoices").Single()
        Assert.Equal("1|" & resent.Key, Values("t_invoice", 2, "esfa_status", "vm_reference"))
        Assert.Equal("2", Field(resent.Value, "U_DoctoNoAdmin"))

        ' Resent again, the invoice the program posted is found in the ERP and not posted twice.
        Sql("eSFA", "UPDATE t_invoice SET esfa_status = '7', vm_reference = NULL WHERE doc_entry = 2")
        ' Resetting invoice 2 to a resend now finds the invoice posted earlier, so the same key is
        ' stored and still only one invoice is posted.
        Plugin.SyncInvoices()
        Assert.Equal("1|" & resent.Key, Values("t_invoice", 2, "esfa_status", "vm_reference"))
        Assert.Single(Sent(Of DocumentsClass)("oInvoices"))
    End Sub

    <Fact>
    Public Sub SyncInvoices_PaymentRetry_SendsTheInvoiceThenItsPayment_OrKeepsItWhenTheErpLacksTheInvoice()
        ' Error code 9 marks a payment retry. Invoice 1 has no reference yet, so it is posted
        ' first and then paid by payment 7.
        AddInvoice(1, "13", "error_code = '9'")
        AddPayment(7, 1)
        ' A retry whose invoice the ERP does not have: no payment, the row stays to retry.
        AddInvoice(2, "13", "error_code = '9', vm_reference = '999'")
        ' Invoice 2 already points to ERP key 999, which the ERP lacks, so its payment 8 must not
        ' be sent.
        AddPayment(8, 2)
        Sql("eSFA", "UPDATE t_payment_invoices SET dep_doc_num = 6 WHERE doc_entry = 8")

        Plugin.SyncInvoices()

        Dim invoiceKey = Row("t_invoice", 1)("vm_reference").ToString
        ' After its payment goes through, invoice 1 has its error code cleared to empty.
        Assert.Equal("1|", Values("t_invoice", 1, "esfa_status", "error_code"))
        Dim payment = Sent(Of PaymentsClass)("oIncomingPayments").Single()
        Assert.Equal(CInt(invoiceKey), Rows(payment.Value.Invoices).Single()("DocEntry"))
        ' The payment carries the 112 in cash set up for payment 7, applied to the newly posted
        ' invoice.
        Assert.Equal(112.0, payment.Value.CashSum)
        Assert.Equal("1|" & payment.Key, Values("t_payment", 7, "esfa_status", "vm_reference"))
        ' Invoice 2 keeps code 9 and its message cites VM_REFERENCE 999. Its payment stays at
        ' status 0 for the next run.
        Assert.Equal("9|Error | Factura no encontrada VM_REFERENCE = 999", Values("t_invoice", 2, "error_code", "error_description"))
        Assert.Equal("0", Row("t_payment", 8)("esfa_status"))
    End Sub

    <Fact>
    Public Sub SyncCreditNotes_SendsNotesOfSentInvoices_WaitsForUnsent_DropsCancelled()
        AddInvoice(1, "13", "esfa_status = '1', vm_reference = '300'")
        AddInvoice(2, "13")
        Sql("SBO_ERP", "INSERT INTO OINV (DocEntry, DocNum, CardCode) VALUES (300, 31, 'C001')")
        ' Notes 10 and 12 are based on invoice 1, which is sent as ERP 300; note 12 is cancelled.
        ' Note 11 is based on invoice 2, which is not sent yet.
        For Each nc In {(10, 1, "N"), (11, 2, "N"), (12, 1, "Y")}
            Sql("eSFA", $"INSERT INTO t_credit_note (doc_entry, system_company_id, doc_num, series, base_doc_num, base_series, canceled, hand_written, doc_date, doc_due_date, card_code, slp_code, comments, esfa_status) " &
                        $"VALUES ({nc.Item1}, '1', {nc.Item1}, 'NC', {nc.Item2}, 'A', '{nc.Item3}', 'N', '2024-05-03', '2024-05-03', 'C001', 'U1', 'nc', '0');" &
                        $"INSERT INTO t_credit_note_row VALUES ({nc.Item1}, '1', 0);" &
                        $"INSERT INTO T_FEL VALUES ('NC', {nc.Item1}, 'P{nc.Item1}', 'FSN', 'AUT', '', 'Zona 1', 'Cliente Uno')")
        Next

        Assert.Equal("[0] Sincronizacion de notas de credito finalizado", Plugin.SyncCreditNotes())

        Dim note = Sent(Of DocumentsClass)("oCreditNotes").Single()
        Assert.Equal("1|" & note.Key, Values("t_credit_note", 10, "esfa_status", "vm_reference"))
        ' U_DoctoRefNo holds the ERP invoice's DocNum, 31, not its DocEntry, 300.
        Assert.Equal("31", Field(note.Value, "U_DoctoRefNo"))
        ' A note whose invoice is unsent stays at 0 to wait; a cancelled note is marked "-" and
        ' not sent.
        Assert.Equal("0|La Factura para esta nota de credito no ha sido enviada a SAP.", Values("t_credit_note", 11, "esfa_status", "error_description"))
        Assert.Equal("-|Nota de credito cancelada.", Values("t_credit_note", 12, "esfa_status", "error_description"))
    End Sub

End Class
