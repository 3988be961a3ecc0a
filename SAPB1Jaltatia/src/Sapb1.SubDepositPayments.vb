' Creates SAP Business One payments for the invoices paid inside a sub-deposit, in three variants:
' bank deposit, cash and cheque. Each Procesar function walks the open-invoice rows. For each one
' it sums that invoice's recorded payments with one of the GetInvPagosEn* queries, caps the sum at
' the invoice amount and calls SendPaymentSubDep, retrying as the app settings allow. After the
' loop it loads the invoice named by lastinv through _erpConn and GetInvoiceVmReference, fills
' user fields from the same query and calls Update. The query helpers build SQL from database
' names held in configuration and return Nothing when any step throws.
Imports System.Configuration
Imports SAPbobsCOM

Partial Public Class Sapb1
    Inherits cBase.BaseImplementation

    ''' <summary>
    ''' Appended to the "[1] Error |" result whenever an invoice Update returns a nonzero code.
    ''' </summary>
    Private _sErrMsg As String

    ''' <summary>
    ''' Returns the text of the last SendPaymentSubDep call, or "[1] Error |" plus _sErrMsg when the
    ''' final invoice update fails, or "" when dsOpenInvoices has no rows. The deptotal argument is
    ''' reassigned inside the loop before it is ever read, so the caller's value has no effect.
    ''' drdep is read late-bound by column name (GLAccount, bank_id, account_num, receipt_num).
    ''' </summary>
    Private Function ProcesarPagosDespositosSubdeposito(ByVal dsOpenInvoices As DataSet, ByVal deptotal As Double, ByVal drdep As Object) As String

        Dim lastser As String = ""
        Dim returnval As String = ""
        Dim lastinv As String = ""

        'Payments with same original invoice got junt into the first SL payment in order to avoid velocity rejection
        For Each drInvoice As DataRow In dsOpenInvoices.Tables(0).Rows

            Dim tries As Integer = 1
            Dim rslok As Boolean = False
            Dim sCreatedPayment As String = "0"
            ' A failed query returns Nothing. Reading Tables on it then throws inside the Try
            ' below, and the total falls back to 0.
            Dim depInvs As DataSet = Me.GetInvPagosEnDeposito(drInvoice("inv_doc_num"))
            Try
                deptotal = Convert.ToDouble(depInvs.Tables(0).Compute("SUM(DEPOSIT_SUM)", String.Empty))
            Catch
                deptotal = 0.0
            End Try

            ' Only a row that repeats the serie and number of the row just before it is skipped,
            ' so the input must be ordered by invoice for the grouping to work. For rows A-10,
            ' A-10, B-5, A-10 gets one payment and B-5 gets one payment.
            If lastser = drInvoice("inv_serie").ToString AndAlso lastinv = drInvoice("inv_doc_num").ToString Then
                cls_helper.MyLog.Log("Avanzando a próxima fact esta ya esta pagada " & drInvoice("inv_serie").ToString & "-" & drInvoice("inv_doc_num").ToString)
                Continue For
            End If

            Dim minisum As Double

            ' minisum is the smaller of the summed deposits and the row's sum_applied. With
            ' deposits of 150 and sum_applied 100 the payment is 100. With deposits of 80 it is
            ' 80.
            If deptotal > drInvoice("sum_applied") Then
                minisum = drInvoice("sum_applied")
            Else
                minisum = deptotal
            End If
            rslok = False

            'Trying to Create
            While Not rslok

                cls_helper.MyLog.Log("Inento " & tries.ToString)

                cls_helper.MyLog.Log("Abonando " & minisum.ToString & " a factura " & drInvoice("inv_serie") & "-" & drInvoice("inv_doc_num"))

                ' The payment reference joins bank_id, account_num and receipt_num with single
                ' spaces, for example "B 123 9". The same amount is sent on every retry.
                returnval = SendPaymentSubDep(drInvoice,
                                               drdep("GLAccount"),
                                               drdep("bank_id") & " " & drdep("account_num") & " " & drdep("receipt_num"),
                                               drdep("receipt_num"),
                                               minisum)

                sCreatedPayment = "0"

                ' Success means the result starts with "[0]". The text after the first "|" is
                ' taken as the created payment id, so a success result is expected to look like
                ' "[0]...|id".
                If returnval.StartsWith("[0]") Then
                    sCreatedPayment = returnval.Split("|")(1)
                    rslok = True
                Else
                    ' Both retry settings are read again from configuration after every failed
                    ' attempt.
                    tries += 1
                    rslok = False

                    Dim sleeptime As Integer = 500
                    ' Integer.TryParse writes 0 when the setting is missing or not numeric, so the
                    ' 500 default is set again in that case.
                    If Not Integer.TryParse(ConfigurationManager.AppSettings("ResentSubDPaymentTime"), sleeptime) Then sleeptime = 500
                    ' Blocks the calling thread for the whole delay before the next attempt.
                    Threading.Thread.Sleep(sleeptime)

                    Dim maxtries As Integer = 3
                    ' A missing or non-numeric setting keeps the default of 3. With a configured 0
                    ' or negative value, tries - 1 never equals maxtries, so only a successful
                    ' payment ends the loop.
                    If Not Integer.TryParse(ConfigurationManager.AppSettings("ResentSubDPaymentTries"), maxtries) Then maxtries = 3
                    ' tries starts at 1 and goes up after each failure. With maxtries 3, attempts
                    ' 1 to 3 fail, tries reaches 4, and the loop stops. returnval keeps the last
                    ' failure text.
                    If tries - 1 = maxtries Then
                        cls_helper.MyLog.Log("Maximos intentos alcanzados " & tries.ToString)
                        rslok = True
                    End If
                End If

            End While

            ' These are updated after the retry loop whether or not the payment succeeded. A
            ' following duplicate row of an invoice whose payment failed is therefore still
            ' skipped.
            lastser = drInvoice("inv_serie").ToString
            lastinv = drInvoice("inv_doc_num").ToString

        Next

        'Set User Fields Amount
        Dim oInvoice As SAPbobsCOM.Documents = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInvoices)

        ' Only the invoice from the last processed row gets its user fields written. If GetByKey
        ' finds nothing, no update happens and the last payment result is returned unchanged.
        If oInvoice.GetByKey(GetInvoiceVmReference(lastinv)) Then

            Dim dtPagosDep As DataSet = GetInvPagosEnDeposito(lastinv)
            Dim idx As Integer = 1
            Dim montoDep As Decimal

            ' A query that returned Nothing is replaced by an empty table, so no fields are set
            ' but Update still runs. The first deposit fills slot 1 and the second fills slot 2.
            ' Every later deposit overwrites slot 3, so with four deposits slot 3 ends up holding
            ' the fourth.
            For Each drx As DataRow In If(dtPagosDep IsNot Nothing, dtPagosDep.Tables(0), New DataTable).Rows
                montoDep = drx("DEPOSIT_SUM")

                If idx = 1 Then

                    ' Math.Round on a Decimal rounds half to even, so 10.125 is stored as "10.12".
                    ' ToString uses the current culture's decimal separator.
                    oInvoice.UserFields.Fields.Item("U_ValTransf").Value = Math.Round(montoDep, 2).ToString
                    oInvoice.UserFields.Fields.Item("U_Boleta1").Value = drx("DEPOSIT_NUM")
                    oInvoice.UserFields.Fields.Item("U_FecBoleta1").Value = drx("DEPOSIT_DATE")
                    oInvoice.UserFields.Fields.Item("U_BcoBoleta1").Value = drx("BANK_ID").ToString

                ElseIf idx = 2 Then
                    oInvoice.UserFields.Fields.Item("U_ValTransf2").Value = Math.Round(montoDep, 2).ToString
                    oInvoice.UserFields.Fields.Item("U_Boleta2").Value = drx("DEPOSIT_NUM")
                    oInvoice.UserFields.Fields.Item("U_FecBoleta2").Value = drx("DEPOSIT_DATE")
                    oInvoice.UserFields.Fields.Item("U_BcoBoleta2").Value = drx("BANK_ID").ToString
                Else
                    oInvoice.UserFields.Fields.Item("U_ValTransf3").Value = Math.Round(montoDep, 2).ToString
                    oInvoice.UserFields.Fields.Item("U_Boleta3").Value = drx("DEPOSIT_NUM")
                    oInvoice.UserFields.Fields.Item("U_FecBoleta3").Value = drx("DEPOSIT_DATE")
                    oInvoice.UserFields.Fields.Item("U_BcoBoleta3").Value = drx("BANK_ID").ToString
                End If
                idx += 1
            Next

            ' A nonzero result from Update replaces returnval with the error text, even when every
            ' payment succeeded.
            If (oInvoice.Update() <> 0) Then
                returnval = "[1] Error |" & _sErrMsg
            End If

        End If

        Return returnval

    End Function

    ''' <summary>
    ''' Same payment loop as the deposit variant, with the same skipping, capping and retry rules.
    ''' Here the amounts come from the cash payment rows, and the invoice receives a single total in
    ''' U_Efectivo instead of numbered slots.
    ''' </summary>
    Private Function ProcesarPagosEfectivoSubdeposito(ByVal dsOpenInvoices As DataSet, ByVal deptotal As Double, ByVal drdep As Object) As String

        Dim lastser As String = ""
        Dim returnval As String = ""
        Dim lastinv As String = ""

        'Payments with same original invoice got junt into the first SL payment in order to avoid velocity rejection
        For Each drInvoice As DataRow In dsOpenInvoices.Tables(0).Rows

            Dim tries As Integer = 1
            Dim rslok As Boolean = False
            Dim sCreatedPayment As String = "0"
            ' As with deposits, a Nothing result or a DBNull sum ends in the Catch below, which
            ' sets the total to 0.
            Dim depInvs As DataSet = Me.GetInvPagosEnEfectivo(drInvoice("inv_doc_num"))
            Try
                deptotal = Convert.ToDouble(depInvs.Tables(0).Compute("SUM(DEPOSIT_SUM)", String.Empty))
            Catch
                deptotal = 0.0
            End Try

            If lastser = drInvoice("inv_serie").ToString AndAlso lastinv = drInvoice("inv_doc_num").ToString Then
                cls_helper.MyLog.Log("Avanzando a próxima fact esta ya esta pagada " & drInvoice("inv_serie").ToString & "-" & drInvoice("inv_doc_num").ToString)
                Continue For
            End If
            Dim minisum As Double

            If deptotal > drInvoice("sum_applied") Then
                minisum = drInvoice("sum_applied")
            Else
                minisum = deptotal
            End If
            rslok = False

            'Trying to Create
            While Not rslok

                cls_helper.MyLog.Log("Inento " & tries.ToString)

                cls_helper.MyLog.Log("Abonando " & minisum.ToString & " a factura " & drInvoice("inv_serie") & "-" & drInvoice("inv_doc_num"))

                returnval = SendPaymentSubDep(drInvoice,
                                               drdep("GLAccount"),
                                               drdep("bank_id") & " " & drdep("account_num") & " " & drdep("receipt_num"),
                                               drdep("receipt_num"),
                                               minisum)

                sCreatedPayment = "0"

                If returnval.StartsWith("[0]") Then
                    sCreatedPayment = returnval.Split("|")(1)
                    rslok = True
                Else
                    tries += 1
                    rslok = False

                    Dim sleeptime As Integer = 500
                    If Not Integer.TryParse(ConfigurationManager.AppSettings("ResentSubDPaymentTime"), sleeptime) Then sleeptime = 500
                    Threading.Thread.Sleep(sleeptime)

                    Dim maxtries As Integer = 3
                    If Not Integer.TryParse(ConfigurationManager.AppSettings("ResentSubDPaymentTries"), maxtries) Then maxtries = 3
                    If tries - 1 = maxtries Then
                        cls_helper.MyLog.Log("Maximos intentos alcanzados " & tries.ToString)
                        rslok = True
                    End If
                End If

            End While

            lastser = drInvoice("inv_serie").ToString
            lastinv = drInvoice("inv_doc_num").ToString

        Next

        'Set User Fields Amount
        Dim oInvoice As SAPbobsCOM.Documents = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInvoices)
        ' Starts at 0 and accumulates the cash rows of the last invoice only.
        Dim theTotalPaidAmount As Decimal

        If oInvoice.GetByKey(GetInvoiceVmReference(lastinv)) Then

            Dim dtPagosDep As DataSet = GetInvPagosEnEfectivo(lastinv)

            Try
                ' Any failure while adding resets the whole total to 0 rather than keeping a
                ' partial sum. This includes a Nothing dataset or a DBNull amount. Rows of 50 and
                ' 25.5 give 75.5.
                For Each drx As DataRow In dtPagosDep.Tables(0).Rows
                    theTotalPaidAmount += Convert.ToDouble(drx("DEPOSIT_SUM"))
                Next
            Catch
                theTotalPaidAmount = 0.0
            End Try

            ' Written unrounded, formatted in the current culture.
            oInvoice.UserFields.Fields.Item("U_Efectivo").Value = theTotalPaidAmount.ToString

            If (oInvoice.Update() <> 0) Then
                returnval = "[1] Error |" & _sErrMsg
            End If
        End If

        Return returnval

    End Function


    ''' <summary>
    ''' Same loop as the deposit variant, but the cap uses the row's check_sum, and the invoice's
    ''' cheque amounts are split by whether the cheque's bank matches the deposit's bank.
    ''' </summary>
    Private Function ProcesarPagoschequeSubdeposito(ByVal dsOpenInvoices As DataSet, ByVal deptotal As Double, ByVal drdep As Object) As String

        Dim lastser As String = ""
        Dim returnval As String = ""
        Dim lastinv As String = ""

        'Payments with same original invoice got junt into the first SL payment in order to avoid velocity rejection
        For Each drInvoice As DataRow In dsOpenInvoices.Tables(0).Rows

            Dim tries As Integer = 1
            Dim rslok As Boolean = False
            Dim sCreatedPayment As String = "0"
            Dim depInvs As DataSet = Me.GetInvPagosEnCheque(drInvoice("inv_doc_num"))
            Try
                ' Any exception from Compute, including one caused by a Nothing dataset or a
                ' DBNull sum on no rows, leaves deptotal at 0, so minisum becomes 0.
                deptotal = Convert.ToDouble(depInvs.Tables(0).Compute("SUM(DEPOSIT_SUM)", String.Empty))
            Catch
                deptotal = 0.0
            End Try


            If lastser = drInvoice("inv_serie").ToString AndAlso lastinv = drInvoice("inv_doc_num").ToString Then
                cls_helper.MyLog.Log("Avanzando a próxima fact esta ya esta pagada " & drInvoice("inv_serie").ToString & "-" & drInvoice("inv_doc_num").ToString)
                Continue For
            End If
            Dim minisum As Double

            ' minisum is the smaller of the summed amounts and check_sum. For example, 300 against
            ' a check_sum of 250 sends 250.
            If deptotal > drInvoice("check_sum") Then
                minisum = drInvoice("check_sum")
            Else
                minisum = deptotal
            End If
            rslok = False

            'Trying to Create
            While Not rslok

                cls_helper.MyLog.Log("Inento " & tries.ToString)

                cls_helper.MyLog.Log("Abonando " & minisum.ToString & " a factura " & drInvoice("inv_serie") & "-" & drInvoice("inv_doc_num"))

                returnval = SendPaymentSubDep(drInvoice,
                                               drdep("GLAccount"),
                                               drdep("bank_id") & " " & drdep("account_num") & " " & drdep("receipt_num"),
                                               drdep("receipt_num"),
                                               minisum)

                sCreatedPayment = "0"

                If returnval.StartsWith("[0]") Then
                    sCreatedPayment = returnval.Split("|")(1)
                    rslok = True
                Else
                    tries += 1
                    rslok = False

                    Dim sleeptime As Integer = 500
                    If Not Integer.TryParse(ConfigurationManager.AppSettings("ResentSubDPaymentTime"), sleeptime) Then sleeptime = 500
                    Threading.Thread.Sleep(sleeptime)

                    Dim maxtries As Integer = 3
                    If Not Integer.TryParse(ConfigurationManager.AppSettings("ResentSubDPaymentTries"), maxtries) Then maxtries = 3
                    If tries - 1 = maxtries Then
                        cls_helper.MyLog.Log("Maximos intentos alcanzados " & tries.ToString)
                        rslok = True
                    End If
                End If

            End While

            lastser = drInvoice("inv_serie").ToString
            lastinv = drInvoice("inv_doc_num").ToString

        Next

        'Set User Fields Amount
        Dim oInvoice As SAPbobsCOM.Documents = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInvoices)

        If oInvoice.GetByKey(GetInvoiceVmReference(lastinv)) Then

            Dim dtPagosSubdep As DataSet = GetInvPagosEnCheque(lastinv)
            Dim idx As Integer = 1
            Dim montoSubdep As Decimal
            ' Resolves the bank code of the deposit itself from its document number, entry and
            ' receipt number.
            Dim theNewBancoCode As String = Me.GetIdBankDeposit(drdep("DOC_NUM"),
                                                                    drdep("doc_entry"),
                                                                    drdep("receipt_num"))
            ' GetBank echoes the code back only if it exists in ODSC joined to DSC1. Otherwise it
            ' returns "", so the first comparison below fails and every cheque goes to the
            ' ChequeOB fields.
            Dim theBankCode As String = Me.GetBank(theNewBancoCode)

            For Each drx As DataRow In If(dtPagosSubdep IsNot Nothing, dtPagosSubdep.Tables(0), New DataTable).Rows

                montoSubdep = drx("CHECK_SUM")
                ' The cheque's own bank code, read from the column spelled BANCK_CODE.
                Dim theNewBankCode As String = drx("BANCK_CODE")

                If idx = 1 Then

                    ' A cheque counts as same-bank when the deposit's bank was found and the
                    ' cheque's bank equals it. With deposit bank "01", a cheque from "01" goes to
                    ' U_Cheque and one from "02" goes to U_ChequeOB. "And" evaluates both
                    ' comparisons.
                    If theBankCode = theNewBancoCode And theNewBankCode = theBankCode Then
                        oInvoice.UserFields.Fields.Item("U_Cheque").Value = montoSubdep.ToString
                    Else
                        oInvoice.UserFields.Fields.Item("U_ChequeOB").Value = montoSubdep.ToString
                    End If


                ElseIf idx = 2 Then

                    If theBankCode = theNewBancoCode And theNewBankCode = theBankCode Then
                        oInvoice.UserFields.Fields.Item("U_Cheque2").Value = montoSubdep.ToString
                    Else
                        oInvoice.UserFields.Fields.Item("U_ChequeOB2").Value = montoSubdep.ToString
                    End If

                Else

                    If theBankCode = theNewBancoCode And theNewBankCode = theBankCode Then
                        ' The third and later cheques are added onto the existing slot 3 value
                        ' instead of overwriting it. Both values are added as decimals.
                        oInvoice.UserFields.Fields.Item("U_Cheque3").Value = (ToAmount(oInvoice.UserFields.Fields.Item("U_Cheque3").Value) + montoSubdep).ToString
                    Else
                        ' Same accumulation as U_Cheque3, for cheques from other banks.
                        oInvoice.UserFields.Fields.Item("U_ChequeOB3").Value = (ToAmount(oInvoice.UserFields.Fields.Item("U_ChequeOB3").Value) + montoSubdep).ToString
                    End If
                End If
                idx += 1
            Next

            If (oInvoice.Update() <> 0) Then
                returnval = "[1] Error |" & _sErrMsg
            End If

        End If

        Return returnval

    End Function

    ''' <summary>
    ''' Returns theBankCode when a matching row exists in the SAP bank tables, and "" when none
    ''' exists or the query throws. When SAPLinkServer is set, the tables are reached through that
    ''' linked server with a four-part name. Otherwise they are read from DIdbName on the current
    ''' server. Single quotes in the code are doubled before it is placed in the SQL text.
    ''' </summary>
    Private Function GetBank(ByVal theBankCode As String) As String

        Dim sQry As String
        Dim theReturn As String = ""

        Try

            If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SAPLinkServer")) Then

                sQry = " SELECT distinct(t0.BankCode) " &
                " FROM [" & ConfigurationManager.AppSettings("SAPLinkServer") & "].[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[ODSC] t0 inner join [" & ConfigurationManager.AppSettings("SAPLinkServer") & "].[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[dsc1] t1 " &
                " on t0.BankCode = t1.BankCode" &
                " WHERE t0.BankCode = '" & Replace(theBankCode, "'", "''") & "'"
            Else
                sQry = " SELECT distinct(t0.BankCode) " &
                " FROM [" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[ODSC] t0 inner join [" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[dsc1] t1 " &
                " on t0.BankCode = t1.BankCode" &
                " WHERE t0.BankCode = '" & Replace(theBankCode, "'", "''") & "'"
            End If

            theReturn = MyBase.GetSingleValue(sQry)
            ' Logs the full query and its result on every successful call.
            cls_helper.MyLog.Log("GetBank|" & sQry & "|" & theReturn)

        Catch ex As Exception
        End Try

        Return theReturn

    End Function

    ''' <summary>
    ''' Parses with the current culture, the same one Decimal.ToString uses when slot 3 is written,
    ''' so stored values read back correctly. An empty, Nothing or non-numeric value gives 0, so the
    ''' first cheque added to slot 3 starts from its own amount.
    ''' </summary>
    Private Function ToAmount(ByVal value As Object) As Decimal
        Dim amount As Decimal
        Decimal.TryParse(Convert.ToString(value), amount)
        Return amount
    End Function

    ''' <summary>
    ''' Returns the cash payment rows of the invoice whose DOC_NUM matches. The DOC_ENTRY is looked
    ''' up in T_INVOICE without a database prefix, so that table comes from the connection's current
    ''' database, while T_PAYMENT_INVOICES comes from eSFADB. No matching invoice yields an empty
    ''' table. More than one matching invoice makes SQL Server raise an error, and the method then
    ''' returns Nothing.
    ''' </summary>
    Private Function GetInvPagosEnEfectivo(ByVal theDocNum As String) As DataSet

        Dim sQry As New System.Text.StringBuilder
        Dim ds As DataSet = New DataSet

        Try

            sQry.Append("SELECT *
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_INVOICES
                        WHERE DOC_ENTRY = (select DOC_ENTRY from T_INVOICE where DOC_NUM = '" & Replace(theDocNum, "'", "''") & "') ")
            cls_helper.MyLog.Log("OpenInvoices Qry " & sQry.ToString)
            ds.Tables.Add(MyBase.DBManager.GetDatatable(sQry.ToString, False, "T_PAYMENT_INVOICES", -1))

        Catch ex As Exception
            ds = Nothing
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Loads three tables for one invoice serie and number, in this order: invoice payments, cheque
    ''' payments and deposit payments. The builder is emptied before each new query so the SELECTs
    ''' do not run together. If any of the three queries throws, the whole DataSet is discarded and
    ''' Nothing is returned.
    ''' </summary>
    Private Function GetInvPagos(ByVal theDocNum As String, ByVal serie As String) As DataSet

        Dim sQry As New System.Text.StringBuilder
        Dim ds As DataSet = New DataSet

        Try

            'Facturas
            sQry.Append("SELECT *
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_INVOICES
                        WHERE INV_DOC_NUM = '" & Replace(theDocNum, "'", "''") & "' AND INV_SERIE = '" & Replace(serie, "'", "''") & "'")
            cls_helper.MyLog.Log("OpenInvoices Qry " & sQry.ToString)
            ds.Tables.Add(MyBase.DBManager.GetDatatable(sQry.ToString, False, "T_PAYMENT_INVOICES", -1))

            'Cheques
            sQry.Length = 0
            sQry.Append("SELECT *
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_CHECKS
                        WHERE INV_DOC_NUM = '" & Replace(theDocNum, "'", "''") & "' AND INV_SERIE = '" & Replace(serie, "'", "''") & "'")
            cls_helper.MyLog.Log("OpenInvoices Qry " & sQry.ToString)
            ds.Tables.Add(MyBase.DBManager.GetDatatable(sQry.ToString, False, "T_PAYMENT_CHECKS", -1))

            'Deposito
            sQry.Length = 0
            sQry.Append("SELECT *
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_X_DEPOSIT
                        WHERE INV_DOC_NUM = '" & Replace(theDocNum, "'", "''") & "' AND INV_SERIE = '" & Replace(serie, "'", "''") & "'")
            cls_helper.MyLog.Log("OpenInvoices Qry " & sQry.ToString)
            ds.Tables.Add(MyBase.DBManager.GetDatatable(sQry.ToString, False, "T_PAYMENT_X_DEPOSIT", -1))

        Catch ex As Exception
            ds = Nothing
        End Try

        Return ds

    End Function


    ''' <summary>
    ''' Same lookup as GetInvPagosEnEfectivo against T_PAYMENT_CHECKS. On any exception it returns
    ''' Nothing, which the cheque variant turns into a total of 0 and an empty table.
    ''' </summary>
    Private Function GetInvPagosEnCheque(ByVal theDocNum As String) As DataSet

        Dim sQry As New System.Text.StringBuilder
        Dim ds As DataSet = New DataSet

        Try

            sQry.Append("SELECT *
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_CHECKS
                        WHERE DOC_ENTRY = (select DOC_ENTRY from T_INVOICE where DOC_NUM = '" & Replace(theDocNum, "'", "''") & "') ")
            cls_helper.MyLog.Log("OpenInvoices Qry " & sQry.ToString)
            ds.Tables.Add(MyBase.DBManager.GetDatatable(sQry.ToString, False, "T_PAYMENT_CHECKS", -1))

        Catch ex As Exception
            ds = Nothing
        End Try

        Return ds

    End Function


    ''' <summary>
    ''' Same lookup against T_PAYMENT_X_DEPOSIT. The deposit variant uses it twice: per row to size
    ''' the payment, and again after the loop to fill the deposit slots of the last invoice.
    ''' </summary>
    Private Function GetInvPagosEnDeposito(ByVal theDocNum As String) As DataSet

        Dim sQry As New System.Text.StringBuilder
        Dim ds As DataSet = New DataSet

        Try

            sQry.Append("SELECT *
                        FROM " & ConfigurationManager.AppSettings("eSFADB") & ".dbo.T_PAYMENT_X_DEPOSIT
                        WHERE DOC_ENTRY = (select DOC_ENTRY from T_INVOICE where DOC_NUM = '" & Replace(theDocNum, "'", "''") & "') ")
            cls_helper.MyLog.Log("OpenInvoices Qry " & sQry.ToString)
            ds.Tables.Add(MyBase.DBManager.GetDatatable(sQry.ToString, False, "T_PAYMENT_X_DEPOSIT", -1))

        Catch ex As Exception
            ds = Nothing
        End Try

        Return ds

    End Function


End Class
