' Posts customer incoming payments to SAP Business One through the DI API (SAPbobsCOM) and
' provides SQL lookup helpers for that work. CrearPagoFactura takes a local invoice row and the
' ERP DocEntry of the matching invoice. It reads that invoice's cash, deposit and check breakdown
' through GetInvPagos, fills one Payments object from it, adds the payment, then copies the
' breakdown into the invoice's user fields and updates the invoice. SendPaymentSubDep posts a
' single cash payment for a given amount. Both methods use the shared _erpConn connection and the
' _lErrCode, _lRetCode and _sErrMsg fields, and report back through strings of the form "[code]
' text |detail", where [0] means success.
Imports System.Configuration
Imports System.Globalization
Imports System.Text
Imports System.Windows
Imports cBase
Imports [cInt].Models
Imports SAPbobsCOM

Imports Excepciones
Imports System.Math

Partial Public Class Sapb1
    Inherits BaseImplementation

#Region "Membervariables"


#End Region

#Region "Functions"


#End Region

    ''' <summary>
    ''' Doubles each single quote so the value can go inside a quoted SQL literal; for example
    ''' O'Brien becomes O''Brien. A Nothing input gives "", so the query then compares against an
    ''' empty literal.
    ''' </summary>
    Private Shared Function SqlLiteral(theValue As String) As String
        If theValue Is Nothing Then Return ""
        Return theValue.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reads the item's U_UnidadNegocio column from the SAP company database. Any failure is
    ''' swallowed, and the caller then gets "" or whatever GetSingleValue returned.
    ''' </summary>
    Private Function GetItemCostAccountCode(theItemCode As String) As String

        Dim sSql As String
        Dim theDimCode As String = ""

        Try


            sSql = "SELECT U_UnidadNegocio FROM "
            ' When SAPLinkServer is set, the table name gets a linked-server prefix and becomes
            ' four-part, [server].[db].[dbo].[oitm]; otherwise it is the three-part name in
            ' DIdbName. GetAccCode, GetSapDocEntry and GetFelResolutionData build their table
            ' names the same way.
            If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SAPLinkServer")) Then
                sSql &= "[" & ConfigurationManager.AppSettings("SAPLinkServer") & "]."
            End If
            sSql &= "[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[oitm] WHERE ItemCode = '" & SqlLiteral(theItemCode) & "'"
            theDimCode = GetSingleValue(sSql)

            MyLog.Log("GetItemCostAccountCode|" & sSql & "|" & theDimCode)

        Catch ex As Exception

        End Try

        Return theDimCode

    End Function

    ''' <summary>
    ''' Builds and adds an incoming payment against one ERP invoice. The payment's cash, transfer
    ''' and check parts come from GetInvPagos, and the same amounts are also written into the
    ''' invoice's user fields. The returned string says whether the payment and the invoice update
    ''' succeeded.
    ''' </summary>
    Private Function CrearPagoFactura(oInvoice As DataRow, theSapDocEntry As Integer) As String

        ' This default is what the caller gets when GetByKey below finds no invoice; in that case
        ' neither the payment nor the invoice update runs.
        Dim result As String = "[9] Error | Factura no encontrada VM_REFERENCE = " & theSapDocEntry
        Dim ipago = CType(_erpConn.GetBusinessObject(BoObjectTypes.oIncomingPayments), Payments)

        Try

            MyLog.Log("DocEntry " & theSapDocEntry)
            ipago.Invoices.DocEntry = theSapDocEntry
            ipago.DocType = BoRcptTypes.rCustomer
            ipago.HandWritten = BoYesNoEnum.tNO
            ' doc_date must be text in day/month/year form, such as 05/03/2024. Any other form
            ' throws, and the outer Catch turns that into a "[9] Error" result.
            ipago.DocDate = DateTime.ParseExact(oInvoice("doc_date").ToString(), "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None)
            ipago.DueDate = DateTime.ParseExact(oInvoice("doc_date").ToString(), "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None)
            ipago.CardCode = oInvoice("card_code").ToString().Trim()
            ipago.Series = ConfigurationManager.AppSettings("PymtInvSeries")
            ' The returned DataSet may hold the tables T_PAYMENT_INVOICES (cash),
            ' T_PAYMENT_X_DEPOSIT (transfers) and T_PAYMENT_CHECKS (checks). Each table is checked
            ' for existence and rows before it is used.
            Dim ds As DataSet = GetInvPagos(oInvoice("DOC_NUM"), oInvoice("SERIES"))
            ipago.Invoices.DocEntry = theSapDocEntry


            MyLog.Log("SumApplied " & oInvoice("DOC_TOTAL"))
            ' The whole DOC_TOTAL is applied to the invoice, independent of the cash, transfer and
            ' check sums set below.
            ipago.Invoices.SumApplied = oInvoice("DOC_TOTAL")
            Dim efectivoSum As Decimal
            Dim oFactura As Documents
            oFactura = _erpConn.GetBusinessObject(BoObjectTypes.oInvoices)
            If oFactura.GetByKey(theSapDocEntry) Then

                If ds.Tables("T_PAYMENT_INVOICES") IsNot Nothing AndAlso ds.Tables("T_PAYMENT_INVOICES").Rows.Count > 0 Then
                    Try
                        ' Cash is the sum of SUM_APPLIED over all cash rows. For example, rows of
                        ' 40 and 60 give a CashSum of 100 on the cash account resolved from
                        ' PymtInvCashAccount.
                        For Each irow As DataRow In ds.Tables("T_PAYMENT_INVOICES").Rows
                            MyLog.Log("irow(SUM_APPLIED) " & irow("SUM_APPLIED"))
                            efectivoSum += Convert.ToDouble(irow("SUM_APPLIED"))
                        Next
                        MyLog.Log("CashAccount " & GetAccCode(ConfigurationManager.AppSettings("PymtInvCashAccount")))
                        ipago.CashAccount = GetAccCode(ConfigurationManager.AppSettings("PymtInvCashAccount"))
                        MyLog.Log("cashSum " & efectivoSum)
                        ipago.CashSum = Convert.ToDouble(efectivoSum)
                    Catch ex As Exception
                        MyLog.Log("error efectivo" & ex.Message)
                        ' On a conversion error the cash total is reset to zero, so U_Efectivo
                        ' records 0. CashSum is left unset because its assignment comes after the
                        ' loop.
                        efectivoSum = Nothing
                    End Try
                End If
                MyLog.Log("U_Efectivo" & efectivoSum)
                MyLog.Log("Efectivo Fin")
                ' U_Efectivo is written even when there are no cash rows; the untouched Decimal
                ' then gives "0".
                oFactura.UserFields.Fields.Item("U_Efectivo").Value = efectivoSum.ToString()
                MyLog.Log("Procesando Depositos: ")
                ' cont picks the slot of invoice fields that receives each deposit row: 1, 2, or 3
                ' for every later row.
                Dim cont As Integer = 1
                Dim depSum As Decimal
                If ds.Tables("T_PAYMENT_X_DEPOSIT") IsNot Nothing AndAlso ds.Tables("T_PAYMENT_X_DEPOSIT").Rows.Count > 0 Then
                    Try
                        If ds.Tables("T_PAYMENT_X_DEPOSIT") IsNot Nothing Then
                            For Each rw As DataRow In ds.Tables("T_PAYMENT_X_DEPOSIT").Rows()
                                depSum = CDec(rw("DEPOSIT_SUM"))
                                ' With deposits of 100, 50, 30 and 20, U_ValTransf is 100 and
                                ' U_ValTransf2 is 50. U_ValTransf3 is first 30 and then
                                ' overwritten with 20, because slot 3 keeps only the last row's
                                ' values.
                                If cont = 1 Then
                                    MyLog.Log("cont: " & cont)
                                    MyLog.Log("depSum: " & depSum)
                                    oFactura.UserFields.Fields.Item("U_ValTransf").Value = Round(depSum, 2).ToString()
                                    MyLog.Log("DEPOSIT_NUM: " & rw("DEPOSIT_NUM"))
                                    oFactura.UserFields.Fields.Item("U_Boleta1").Value = rw("DEPOSIT_NUM")
                                    MyLog.Log("DEPOSIT_DATE: " & rw("DEPOSIT_DATE"))
                                    oFactura.UserFields.Fields.Item("U_FecBoleta1").Value = rw("DEPOSIT_DATE")
                                    MyLog.Log("BANK_ID: " & rw("BANK_ID"))
                                    oFactura.UserFields.Fields.Item("U_BcoBoleta1").Value = rw("BANK_ID").ToString() '***** Tabla del banco
                                ElseIf cont = 2 Then
                                    MyLog.Log("cont: " & cont)
                                    MyLog.Log("depSum: " & depSum)
                                    oFactura.UserFields.Fields.Item("U_ValTransf2").Value = Round(depSum, 2).ToString()
                                    MyLog.Log("DEPOSIT_NUM: " & rw("DEPOSIT_NUM"))
                                    oFactura.UserFields.Fields.Item("U_Boleta2").Value = rw("DEPOSIT_NUM")
                                    MyLog.Log("DEPOSIT_DATE: " & rw("DEPOSIT_DATE"))
                                    oFactura.UserFields.Fields.Item("U_FecBoleta2").Value = rw("DEPOSIT_DATE")
                                    MyLog.Log("BANK_ID: " & rw("BANK_ID"))
                                    oFactura.UserFields.Fields.Item("U_BcoBoleta2").Value = rw("BANK_ID").ToString() '***** Tabla del banco
                                Else
                                    MyLog.Log("cont: " & cont)
                                    MyLog.Log("depSum: " & depSum)
                                    oFactura.UserFields.Fields.Item("U_ValTransf3").Value = Round(depSum, 2).ToString()
                                    MyLog.Log("DEPOSIT_NUM: " & rw("DEPOSIT_NUM"))
                                    oFactura.UserFields.Fields.Item("U_Boleta3").Value = rw("DEPOSIT_NUM")
                                    MyLog.Log("DEPOSIT_DATE: " & rw("DEPOSIT_DATE"))
                                    oFactura.UserFields.Fields.Item("U_FecBoleta3").Value = rw("DEPOSIT_DATE")
                                    MyLog.Log("BANK_ID: " & rw("BANK_ID"))
                                    oFactura.UserFields.Fields.Item("U_BcoBoleta3").Value = rw("BANK_ID").ToString() '***** Tabla del banco
                                End If
                                cont = cont + 1
                                MyLog.Log("contAumento" & cont)
                                ' The payment's transfer total adds SUM_APPLIED from every row,
                                ' not DEPOSIT_SUM. TransferDate ends up as the LINK_DATE of the
                                ' last row.
                                ipago.TransferAccount = GetAccCode(ConfigurationManager.AppSettings("PymtInvDepAccount"))
                                MyLog.Log("pago.TransferAccount: " & ipago.TransferAccount)
                                ipago.TransferSum += Convert.ToDouble(rw("SUM_APPLIED"))
                                MyLog.Log("pago.TransferSum: " & ipago.TransferSum)
                                ipago.TransferDate = Convert.ToDateTime(rw("LINK_DATE"))
                                MyLog.Log("pago.TransferDate: " & ipago.TransferDate)
                            Next
                        End If
                    Catch ex As Exception
                        MyLog.Log("error Depositos" & ex.Message)
                        ' A deposit error is only logged. Fields and transfer amounts already set
                        ' by earlier rows stay, and processing goes on to the checks.
                        depSum = Nothing
                    End Try
                End If
                If ds.Tables("T_PAYMENT_CHECKS") IsNot Nothing AndAlso ds.Tables("T_PAYMENT_CHECKS").Rows.Count > 0 Then
                    Dim i As Integer = 1
                    Dim cheqSum As Decimal

                    Try

                        For Each rw As DataRow In ds.Tables("T_PAYMENT_CHECKS").Rows
                            ' The Checks collection already has one line when the payment is
                            ' created, so a new line is added only from the second row on. Each
                            ' later assignment fills the current line.
                            If i - 1 > 0 Then ipago.Checks.Add()
                            MyLog.Log("Obtengo cuenta")
                            ipago.CheckAccount = GetAccCode(ConfigurationManager.AppSettings("PymtInvCheckAccount"))
                            ipago.Checks.DueDate = Convert.ToDateTime(ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("CHECK_DATE"))
                            ipago.Checks.CheckNumber = Double.Parse(ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("CHECK_NUM"))
                            MyLog.Log("Logre convertir bien el numero de cheque")
                            ipago.Checks.CountryCode = "GT"
                            ipago.Checks.BankCode = ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("BANCK_CODE")
                            If Not IsDBNull(ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("TRNSFRABLE")) Then
                                ' Only a TRNSFRABLE value of "s" or "S" marks the check
                                ' transferable. Any other text, or a database null, gives tNO.
                                ipago.Checks.Trnsfrable = IIf((ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("TRNSFRABLE").ToLower = "s"), BoYesNoEnum.tYES, BoYesNoEnum.tNO)
                            Else
                                ipago.Checks.Trnsfrable = BoYesNoEnum.tNO
                            End If
                            ipago.Checks.CheckSum = Convert.ToDouble(ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("CHECK_SUM"))
                            ipago.Checks.UserFields.Fields.Item("U_TipoCK").Value = ConfigurationManager.AppSettings("TipoChequePagoFactura")


                            cheqSum = CDec(rw("CHECK_SUM"))
                            Dim banco As String = rw("BANCK_CODE")
                            ' Each check's amount goes into U_Cheque or U_ChequeOB, chosen by
                            ' whether the row's CHECK_DATE text equals "Y". The first and second
                            ' checks each fill their own numbered fields.
                            If i = 1 Then
                                If ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("CHECK_DATE").ToString() = "Y" Then
                                    oFactura.UserFields.Fields.Item("U_Cheque").Value = cheqSum.ToString()
                                Else
                                    oFactura.UserFields.Fields.Item("U_ChequeOB").Value = cheqSum.ToString()

                                End If

                            ElseIf i = 2 Then
                                If ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("CHECK_DATE").ToString() = "Y" Then
                                    oFactura.UserFields.Fields.Item("U_Cheque2").Value = cheqSum.ToString()
                                Else
                                    oFactura.UserFields.Fields.Item("U_ChequeOB2").Value = cheqSum.ToString()

                                End If
                            Else
                                If ds.Tables("T_PAYMENT_CHECKS").Rows(i - 1).Item("CHECK_DATE").ToString() = "Y" Then
                                    ' From the third check on, amounts add up in the slot 3 fields
                                    ' rather than overwriting them. For example, checks 3 and 4 of
                                    ' 10 and 15 give 25.
                                    oFactura.UserFields.Fields.Item("U_Cheque3").Value = (ToAmount(oFactura.UserFields.Fields.Item("U_Cheque3").Value) + cheqSum).ToString()
                                Else
                                    oFactura.UserFields.Fields.Item("U_ChequeOB3").Value = (ToAmount(oFactura.UserFields.Fields.Item("U_ChequeOB3").Value) + cheqSum).ToString()
                                End If


                            End If


                            i += 1

                        Next

                    Catch ex As Exception
                        MyLog.Log("error Cheques" & ex.Message)
                        ' Unlike the cash and deposit errors, a check error is rethrown. The outer
                        ' Catch then returns a "[9] Error" result, and neither the payment nor the
                        ' invoice update is sent.
                        Throw
                    End Try

                End If


                ' The payment is added before the invoice is updated. A failed Add does not stop
                ' the invoice update below.
                _lErrCode = ipago.Add()

                If _lErrCode <> 0 Then

                    MyLog.Log("Error al pagar la factura")
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)

                    result = "[9] Error |" & _sErrMsg & " VM_REFERENCE = " & theSapDocEntry

                    MyLog.Log(result)

                Else

                    Dim theNewId As String = ""
                    ' GetNewObjectCode gives the key of the object just added, which is reported
                    ' after the "|" in the success result.
                    _erpConn.GetNewObjectCode(theNewId)


                    result = "[0] Pago enviado para la factura " & theSapDocEntry & " |" & theNewId

                End If

                ' The invoice's user fields are saved whatever the payment outcome. A failed
                ' update replaces the earlier result with "[1] Error", so a successful payment is
                ' then no longer reported.
                _lErrCode = oFactura.Update()
                If _lErrCode <> 0 Then
                    MyLog.Log("Error al actulizar los campos de usuario de la factura")
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)

                    result = "[1] Error |" & _sErrMsg

                    MyLog.Log(result)
                End If

            End If


        Catch ex As Exception

            ' The text comes from the current _sErrMsg field, not from the exception. The
            ' exception message goes only to the log.
            result = "[9] Error |" & _sErrMsg & " VM_REFERENCE = " & theSapDocEntry
            MyLog.Log(ex.Message)

        End Try

        Return result

    End Function

    ''' <summary>
    ''' Returns the DocNum of the ERP invoice with this DocEntry, or "" on failure. Unlike the other
    ''' SAP lookups, it never adds the linked-server prefix.
    ''' </summary>
    Private Function GetDocNum(theDocEntry As String) As String

        Dim sSql As String
        Dim result As String = ""

        Try

            sSql = "SELECT DocNum FROM [" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[OINV] WHERE DocEntry = '" & SqlLiteral(theDocEntry) & "'"

            result = GetSingleValue(sSql)

            MyLog.Log("GetSlpCodeVendor|" & sSql & "|" & result)

        Catch ex As Exception

        End Try

        Return result

    End Function

    ''' <summary>
    ''' The DocEntry of the ERP invoice already posted for an eSFA series and number (the
    ''' U_DoctoSerieAdmin and U_DoctoNoAdmin that SendInvoiceCredit sets), or "" when there is none
    ''' or the lookup fails.
    ''' </summary>
    Private Function GetSapDocEntry(theSeries As String, theDocNum As String) As String
        Dim sSql As String = "SELECT DocEntry FROM "
        Dim result As String = ""
        If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SAPLinkServer")) Then
            sSql &= "[" & ConfigurationManager.AppSettings("SAPLinkServer") & "]."
        End If
        sSql &= "[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[OINV] WHERE U_DoctoSerieAdmin = @series AND U_DoctoNoAdmin = @docnum"

        Try

            ' Series and number are passed as named parameters, as name/value pairs, rather than
            ' being concatenated into the SQL text.
            Dim dt As DataTable = DBManager.GetRows(sSql, "OINV", "@series", theSeries, "@docnum", theDocNum)
            ' When several invoices match, only the first row's DocEntry is returned.
            If dt.Rows.Count > 0 Then result = dt.Rows(0)("DocEntry").ToString()
            MyLog.Log("GetSapDocEntry|" & sSql & "|" & theSeries & "|" & theDocNum & "|" & result)

        Catch ex As Exception

        End Try

        Return result
    End Function

    ''' <summary>
    ''' Turns an account text from the configuration into an AcctCode by matching its dash-separated
    ''' parts against the OACT segment columns. The account must not be Nothing, because Contains
    ''' runs outside the Try and would throw to the caller.
    ''' </summary>
    Private Function GetAccCode(account As String) As String
        Dim sSql As String
        Dim result As String = ""
        sSql = "SELECT AcctCode FROM "
        If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SAPLinkServer")) Then
            sSql &= "[" & ConfigurationManager.AppSettings("SAPLinkServer") & "]."
        End If
        ' For example, "110-01-002" produces Segment_0 = '110' AND Segment_1 = '01' AND Segment_2
        ' = '002'. Text without a dash matches Segment_0 only.
        If account.Contains("-") Then
            Dim cuentas() As String = account.Split("-"c)
            sSql &= "[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[OACT] where Segment_0 = '" & cuentas(0) & "'"
            For i As Integer = 1 To cuentas.Count - 1
                sSql &= " AND Segment_" & i & " = '" & cuentas(i) & "'"
            Next
        Else
            sSql &= "[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[OACT] where Segment_0 = '" & account & "'"

        End If

        Try

            result = GetSingleValue(sSql)
            MyLog.Log("GetAccCode|" & sSql & "|" & result)

        Catch ex As Exception

        End Try

        Return result
    End Function

    ''' <summary>
    ''' Returns a DataSet holding a T_FEL table of the rows for one series and document number. The
    ''' query has no database prefix, so it runs against the database DBManager connects to.
    ''' </summary>
    Friend Function GetFelDocumentInvoice(theDocNum As String, theDocSerie As String) As DataSet

        Dim sSql As New StringBuilder
        Dim result As New DataSet

        Try
            sSql.Append("SELECT * ")
            sSql.Append("  FROM T_FEL ")
            sSql.Append("  WHERE SERIES = '" & SqlLiteral(theDocSerie) & "'")
            sSql.Append("  AND DOC_NUM = '" & SqlLiteral(theDocNum) & "'")
            MyLog.Log(sSql.ToString)
            result.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "T_FEL", -1))
        Catch ex As Exception
            ' On any failure the caller gets Nothing instead of an empty DataSet, so callers must
            ' check for Nothing before reading Tables. GetFelResolutionData, GetInvoice and
            ' GetBankDeposit follow the same rule.
            result = Nothing
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Returns the vendedor_id of the given T_USER row, or "" on failure. The query is logged only
    ''' after it succeeds, so a failing query leaves no log line.
    ''' </summary>
    Friend Function GetSlpCodeByUser(theUser As String) As String

        Dim sSql As New StringBuilder
        Dim result As String = ""

        Try
            sSql.Append("SELECT vendedor_id ")
            sSql.Append("  FROM T_USER ")
            sSql.Append("  WHERE USER_ID = '" & SqlLiteral(theUser) & "'")
            result = GetSingleValue(sSql.ToString)
            MyLog.Log(sSql.ToString)
        Catch ex As Exception
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Finds the vendedor_id of the user whose user_id is the sale_employee_id of the given route
    ''' in T_ROUTE.
    ''' </summary>
    Friend Function GetSlpCodeByRoute(theRoute As String) As String

        Dim sSql As New StringBuilder
        Dim result As String = ""

        Try
            sSql.Append("SELECT vendedor_id ")
            sSql.Append("  FROM T_USER a join T_ROUTE b on a.user_id = b.sale_employee_id ")
            sSql.Append(String.Format("  WHERE b.route_id = '{0}'", SqlLiteral(theRoute)))
            result = GetSingleValue(sSql.ToString)
            MyLog.Log(sSql.ToString)
        Catch ex As Exception
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Returns the groupNum column of the customer row in t_customer, or "" on failure.
    ''' </summary>
    Friend Function GetCustomerPaymentGroupCode(theIdCustomer As String) As String

        Dim sSql As New StringBuilder
        Dim result As String = ""

        Try
            sSql.Append("SELECT groupNum ")
            sSql.Append("  FROM t_customer ")
            sSql.Append("  WHERE customer_id = '" & SqlLiteral(theIdCustomer) & "'")
            result = GetSingleValue(sSql.ToString)
            MyLog.Log(sSql.ToString)
        Catch ex As Exception

        End Try

        Return result

    End Function


    Friend Function GetFelResolutionData(resolutionCode As String) As DataSet

        Dim sSql As New StringBuilder
        Dim result As New DataSet

        Try
            sSql.Append("SELECT * FROM ")
            If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SAPLinkServer")) Then
                sSql.Append("[" & ConfigurationManager.AppSettings("SAPLinkServer") & "].")
            End If
            sSql.Append("[" & ConfigurationManager.AppSettings("DIdbName") & "].[dbo].[@FE_RES] WHERE U_Serie = '" & SqlLiteral(resolutionCode) & "'")
            MyLog.Log(sSql.ToString)
            result.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "FE_RES", -1))
        Catch ex As Exception
            result = Nothing
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Returns the T_INVOICE rows for one series and document number as a table named T_INVOICE.
    ''' </summary>
    Friend Function GetInvoice(docNum As String, theDocSerie As String) As DataSet

        Dim sSql As New StringBuilder
        Dim result As New DataSet

        Try
            sSql.Append("SELECT * ")
            sSql.Append("  FROM T_INVOICE ")
            sSql.Append("  WHERE SERIES = '" & SqlLiteral(theDocSerie) & "'")
            sSql.Append("  AND DOC_NUM = '" & SqlLiteral(docNum) & "'")
            MyLog.Log(sSql.ToString)
            result.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "T_INVOICE", -1))
        Catch ex As Exception
            result = Nothing
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Posts one cash payment of totaltopay against the ERP invoice in oInvoice("VM_REFERENCE").
    ''' The result string is also shown in the UI together with the elapsed time.
    ''' </summary>
    Public Overrides Function SendPaymentSubDep(oInvoice As DataRow, glAccount As String, comments As String, depositBol As String, totaltopay As Double) As Object

        Dim result As String = ""
        _startTime = DateAndTime.Now
        ' PymtPrecision is converted to Integer outside the Try, so a missing or non-numeric
        ' setting throws to the caller.
        Dim precision As Integer = ConfigurationManager.AppSettings("PymtPrecision")

        Try

            ' When the ERP connection is down nothing is posted. The result stays "" but is still
            ' written to the UI and returned.
            If _erpConn.Connected Then

                Dim oPayment = CType(_erpConn.GetBusinessObject(BoObjectTypes.oIncomingPayments), Payments)

                oPayment.DocType = BoRcptTypes.rCustomer
                oPayment.HandWritten = BoYesNoEnum.tNO
                oPayment.DocDate = CDate(oInvoice("doc_date"))
                oPayment.DueDate = CDate(oInvoice("doc_date"))
                oPayment.CardCode = oInvoice("card_code").ToString().Trim()
                oPayment.Series = ConfigurationManager.AppSettings("PymtInvSeries")

                ' With PostDeposit set to "1", the cash account comes from the salesperson's route
                ' through GetRouteAccount, and glAccount is ignored.
                If ConfigurationManager.AppSettings("PostDeposit") = "1" Then
                    oPayment.CashAccount = GetRouteAccount(oInvoice("vendedor_id").ToString().Trim())
                Else
                    oPayment.CashAccount = glAccount
                End If
                ' The same rounded amount is used as the cash sum and as the amount applied to the
                ' invoice. For example, 125.456 with precision 2 gives 125.46 in both.
                oPayment.CashSum = Math.Round(totaltopay, precision)
                oPayment.Remarks = comments
                oPayment.JournalRemarks = comments
                ' Only the first eight characters of the deposit slip number are kept; for
                ' example, "BOL123456789" becomes "BOL12345".
                oPayment.Reference1 = Mid(depositBol, 1, 8)
                oPayment.CounterReference = Mid(depositBol, 1, 8)
                oPayment.Invoices.DocEntry = CInt(oInvoice("VM_REFERENCE"))
                oPayment.Invoices.SumApplied = Math.Round(totaltopay, precision)

                ' The Add code goes to _lRetCode, while GetLastError writes the code and message
                ' into _lErrCode and _sErrMsg.
                _lRetCode = oPayment.Add()

                If _lRetCode <> 0 Then

                    _erpConn.GetLastError(_lErrCode, _sErrMsg)

                    result = "[1] Error |" & _sErrMsg

                Else

                    Dim theNewId As String = ""
                    _erpConn.GetNewObjectCode(theNewId)

                    result = "[0] Pago enviado |" & theNewId

                End If

                MyLog.Log(result)
            End If

        Catch ex As Exception

            MyLog.LogError(ex, "sendPayment")

            ' Unlike CrearPagoFactura, exceptions here are reported with code [1] and the
            ' exception's own message.
            result = "[1] " & ex.Message

        End Try

        ' The time is measured from _startTime, set on entry, so it covers the whole posting
        ' including a failed or skipped one.
        _elapsedTime = DateAndTime.Now.Subtract(_startTime)

        WriteToUi(result & " | Tiempo Transcurrido (segundos) " & _elapsedTime.TotalSeconds.ToString())
        MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString())
        Return result

    End Function


    ''' <summary>
    ''' Returns the T_BANK_DEPOSIT rows for one document number, document entry and receipt number
    ''' as a table named T_BANK_DEPOSIT.
    ''' </summary>
    Friend Function GetBankDeposit(theDocNum As String, theDocEntry As String, theReceiptNum As String) As DataSet

        Dim sSql As New StringBuilder
        Dim result As New DataSet

        Try
            ' The document number and entry are put into the SQL without quotes, so both must be
            ' numeric text. Otherwise the method returns Nothing without querying.
            If Not IsNumeric(theDocNum) OrElse Not IsNumeric(theDocEntry) Then Return Nothing
            sSql.Append("SELECT *")
            sSql.Append("  FROM T_BANK_DEPOSIT ")
            sSql.Append("  WHERE DOC_NUM = " & theDocNum & " and DOC_ENTRY = " & theDocEntry & " and RECEIPT_NUM = '" & SqlLiteral(theReceiptNum) & "'")
            result.Tables.Add(DBManager.GetDatatable(sSql.ToString, False, "T_BANK_DEPOSIT", -1))
        Catch ex As Exception
            result = Nothing
        End Try

        Return result

    End Function

End Class
