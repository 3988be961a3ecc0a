Imports SAPbobsCOM
Imports Xunit

Public Class PaymentTests
    Inherits PluginTest

    ''' <summary>Deposit DEP-5 of U1 (bank BI, account 123, slip R-1), pending, with 112 in cash.</summary>
    Private Shared Sub AddDeposit()
        ' Values in column order: entry 1, company '1', series DEP, number 5, user U1, bank BI,
        ' account 123, slip R-1, cash 112, then status '0'.
        Sql("eSFA", "INSERT INTO t_bank_deposit VALUES (1, '1', 'DEP', 5, 'U1', 'BI', '123', 'R-1', 112, 0, '2024-05-02', '0', NULL)")
    End Sub

    <Fact>
    Public Sub SyncPayments_PaysEachDepositsPayments_PostsTheDeposit_ThenPaymentsByTransfer()
        AddInvoice(1, "13", "esfa_status = '1', vm_reference = '1'")
        Sql("SBO_ERP", "INSERT INTO OINV (DocEntry, DocNum, CardCode) VALUES (1, 1, 'C001');" &
                       "INSERT INTO OACT (AcctCode, Segment_0, Segment_1, Segment_2) VALUES ('_SYS_TRF', '1101', '02', '001')")
        AddDeposit()
        AddPayment(1, 1)
        ' Payment 2 is a transfer of 50 for invoice A-1 with slip BOL-77, filed under the TRF
        ' series rather than DEP-5.
        Sql("eSFA", "INSERT INTO t_payment VALUES (2, '1', '2024-05-03', 'C001', 'U1', 'N', '0', NULL, NULL, NULL);" &
                    "INSERT INTO t_payment_x_deposit VALUES (2, '1', 'A', 1, 'TRF', 9, 'BOL-77', '2024-05-03', 'BI', 50, 50, '2024-05-03')")
        AddInvoice(2, "13", "esfa_status = '1', vm_reference = '2'")    ' payment 3: two checks within DEP-5, for A-2 and A-3
        AddInvoice(3, "13", "esfa_status = '1', vm_reference = '3'")
        ' Payment 3 pays invoices A-2 and A-3 with two checks of 100 and 200, both filed under
        ' DEP-5.
        Sql("eSFA", "INSERT INTO t_payment VALUES (3, '1', '2024-05-03', 'C001', 'U1', 'N', '0', NULL, NULL, NULL);" &
                    "INSERT INTO t_payment_checks VALUES (3, '1', 'A', 2, 'DEP', 5, '1001', '2024-05-03', 'BI', 100, 100, 'N', 100), (3, '1', 'A', 3, 'DEP', 5, '1002', '2024-05-04', 'BX', 200, 200, 'N', 200)")

        Assert.Equal("[0] Sincronizacion de pagos finalizado", Plugin.SyncPayments())

        Dim payments = Sent(Of PaymentsClass)("oIncomingPayments")
        Dim cash = payments(Values("t_payment", 1, "vm_reference"))
        Assert.Equal("1", Values("t_payment", 1, "esfa_status"))
        ' The cash payment applies its 112 to ERP invoice 1 and uses cash account 1101-05.
        Assert.Equal("112|1", Text(cash.CashSum, Rows(cash.Invoices).Single()("DocEntry")))
        Assert.Equal("1101-05", cash.CashAccount)
        Dim deposit = Sent(Of DepositClass)("Deposits").Single()
        ' Once its payments are sent, the deposit is posted: status 2, with a comment of DEP_EF
        ' followed by the posted deposit's key.
        Assert.Equal("2|DEP_EF|" & deposit.Key, Values("t_bank_deposit", 1, "esfa_status", "comments"))
        ' The deposit goes into the same account as the cash payment, and its total of 112 equals
        ' the deposit's cash.
        Assert.Equal("1101-05|110101001|112", Text(deposit.Value.DepositAccount, deposit.Value.AllocationAccount, deposit.Value.TotalLC))

        Dim checks = payments(Values("t_payment", 3, "vm_reference"))
        ' Each check keeps its own number, due date, bank and amount, and each invoice gets the
        ' sum of its own check.
        Assert.Equal({"1001|2024-05-03|BI|100", "1002|2024-05-04|BX|200"}, Rows(checks.Checks).Select(Function(c) Text(c("CheckNumber"), CDate(c("DueDate")).ToString("yyyy-MM-dd"), c("BankCode"), c("CheckSum"))))
        Assert.Equal({"2|100", "3|200"}, Rows(checks.Invoices).Select(Function(i) Text(i("DocEntry"), i("SumApplied"))))

        Dim transfer = payments(Values("t_payment", 2, "vm_reference"))
        Assert.Equal("1", Values("t_payment", 2, "esfa_status"))
        ' The transfer is sent after the deposit and goes to the _SYS_TRF account. Its slip number
        ' is written to ERP invoice 1 as U_Boleta1.
        Assert.Equal("50|1", Text(transfer.TransferSum, Rows(transfer.Invoices).Single()("DocEntry")))
        Assert.Equal("_SYS_TRF", transfer.TransferAccount)
        Assert.Equal("BOL-77", Field(Sent(Of DocumentsClass)("oInvoices")("1"), "U_Boleta1"))
    End Sub

    <Fact>
    Public Sub SyncPayments_SkipsPaymentsOfUnsentInvoices_KeepingTheDepositPending_MarksRefusedOnes_DepositNotPostedWhenOff()
        ' Deposit posting is turned off for this test.
        Setting("PostDeposit", "0")
        AddInvoice(1, "13")
        AddInvoice(2, "13", "esfa_status = '1', vm_reference = '2'")
        AddDeposit()
        AddPayment(1, 1)
        AddPayment(2, 2)
        ' An empty card code makes the ERP refuse payment 2.
        Sql("eSFA", "UPDATE t_payment SET card_code = '' WHERE doc_entry = 2")

        Plugin.SyncPayments()

        ' Payment 1's invoice is not sent yet, so the payment stays at 0 and the deposit stays
        ' pending with no comment.
        Assert.Equal("0", Values("t_payment", 1, "esfa_status"))
        ' The refused payment is marked "-" with code 1 and the ERP's message.
        Assert.Equal("-|1|Error |No business partner (CardCode) given", Values("t_payment", 2, "esfa_status", "error_code", "error_description"))
        Assert.Equal("0|", Values("t_bank_deposit", 1, "esfa_status", "comments"))

        ' Once its invoice is sent, the next run pays it and closes the deposit.
        Sql("eSFA", "UPDATE t_invoice SET esfa_status = '1', vm_reference = '1' WHERE doc_entry = 1")
        Plugin.SyncPayments()
        Assert.Equal("1", Values("t_payment", 1, "esfa_status"))
        ' With posting off, the deposit still closes with status 2, but its comment is SIN_DEP|NA
        ' and no deposit is posted.
        Assert.Equal("2|SIN_DEP|NA", Values("t_bank_deposit", 1, "esfa_status", "comments"))
        Assert.Empty(StandIn.Added("Deposits"))
    End Sub

    <Fact>
    Public Sub SyncPayments_SubDeposits_PaysTheOpenInvoicesOfEachSlip_InCashAndByDeposit_OrKeepsASlipOverTheirBalance()
        ' With SubDeposits on, each slip row of the deposit is handled on its own.
        Setting("SubDeposits", "1")
        AddInvoice(1, "13", "esfa_status = '1', vm_reference = '1'")
        AddInvoice(2, "13", "esfa_status = '1', vm_reference = '2'")
        Sql("SBO_ERP", "INSERT INTO OINV (DocEntry, DocNum, CardCode) VALUES (1, 1, 'C001'), (2, 2, 'C001')")
        AddDeposit()
        AddInvoice(3, "13", "esfa_status = '1', vm_reference = '3'")
        Sql("SBO_ERP", "INSERT INTO OINV (DocEntry, DocNum, CardCode) VALUES (3, 3, 'C001')")
        AddPayment(2, 2)                             ' invoices A-2 and A-3 paid in cash within DEP-5
        AddPayment(3, 3)
        ' Slips R-1 for 100 and R-2 for 500, both at status '1'. Slip R-1 also has a TRF/DEP row
        ' that pays invoice A-1 with BOL-1.
        Sql("eSFA", "INSERT INTO t_bank_deposit_row VALUES (1, 'BI', '123', 'R-1', 100, '1', NULL), (1, 'BI', '123', 'R-2', 500, '1', NULL);" &
                    "INSERT INTO t_payment_x_deposit VALUES (1, '1', 'A', 1, 'DEP', 5, 'BOL-1', '2024-05-02', 'BI', 100, 100, '2024-05-02')")

        Assert.Equal("[0] Sincronizacion de pagos finalizado", Plugin.SyncPayments())

        Dim payments = Sent(Of PaymentsClass)("oIncomingPayments").Values
        ' Payments are sent in order: cash payments 2 and 3 for 112 each, then 100 for invoice 1
        ' from slip R-1. The slip payment uses cash account 1101-09 instead of 1101-05.
        Assert.Equal({"112|2", "112|3", "100|1"}, payments.Select(Function(p) Text(p.CashSum, Rows(p.Invoices).Single()("DocEntry"))))
        Assert.Equal("1101-09", payments.Last().CashAccount)
        Assert.Equal("BOL-1", Field(Sent(Of DocumentsClass)("oInvoices")("1"), "U_Boleta1"))
        ' Slip R-1 closes with status 2. Slip R-2, at 500, is more than the open invoices'
        ' balance, so it stays at 0 with that message.
        Assert.Equal("2|", Scalar("SELECT esfa_status || '|' || IFNULL(comments, '') FROM t_bank_deposit_row WHERE receipt_num = 'R-1'"))
        Assert.Equal("0|EL MONTO DEL DEPOSITO EXCEDE A LA SUMA DEL SALDO DE LAS FACTURAS ASOCIADAS",
                     Scalar("SELECT esfa_status || '|' || comments FROM t_bank_deposit_row WHERE receipt_num = 'R-2'"))
    End Sub

End Class
