' For each pending bank sub-deposit row, checks whether the deposit's cash sum is covered by the
' combined pending balance of three sets of open invoices (cash, bank deposit and check). If it
' is, the sets go to their processing routines and a status is written back to t_bank_deposit_row
' in the database named by the eSFADB setting. Errors in one row are recorded on that row and the
' loop moves on. Separate helpers post SAP Business One deposits through the DI API
' DepositsService, returning the new AbsEntry or an error text. Other helpers build a table of
' invoice entries with accumulated amounts.
Imports Cytenor.Application.ESFA
Imports cBase
Imports System.Text
Imports SAPbobsCOM
Imports [cInt].cFields
Imports [cInt].cRecordSet

Partial Public Class Sapb1
    Inherits BaseImplementation

    ''' <summary>
    ''' Crear datatable con docentries a ser pagados.
    ''' </summary>
    ''' <returns></returns>
    Private Function InvDt() As DataTable

        ' Columns are added in the order DocEntry, InstallmentId, SumApplied, because AddUpdDt
        ' adds rows by position and relies on that order.
        Dim dt = New DataTable("InvToPay")

        dt.Columns.Add("DocEntry", GetType(Int32))
        dt.Columns.Add("InstallmentId", GetType(Int32))
        dt.Columns.Add("SumApplied", GetType(Double))

        Return dt

    End Function


    ''' <summary>
    ''' Adicionar o actualizar DT con información de la factura a pagar
    ''' </summary>
    ''' <param name="docentry">Docentry de la factura SAP</param>
    ''' <param name="instid">cuota</param>
    ''' <param name="sumapplied">Suma a pagar</param>
    ''' <param name="dt">Datatable</param>
    ''' <remarks></remarks>
    Private Function AddUpdDt(docentry As Integer, instid As Integer, sumapplied As Double, dt As DataTable) As String
        ' Returns "U" when an existing row was increased and "A" when a new row was added.
        Dim t As String = ""
        ' The match is on DocEntry only, so the installment is ignored. AddUpdDt(10,1,50) followed
        ' by AddUpdDt(10,2,25) leaves a single row with DocEntry 10, InstallmentId 1 and
        ' SumApplied 75, and the second call returns "U".
        Dim dr = dt.Select("DocEntry = " & docentry.ToString)

        If dr.Length > 0 Then
            dr(0)("SumApplied") = Convert.ToDouble(dr(0)("SumApplied")) + sumapplied
            ' AcceptChanges commits every pending change in the table, including rows added
            ' earlier, so their RowState becomes Unchanged.
            dt.AcceptChanges()
            t = "U"
        Else
            ' Positional add: the values must follow the column order set in InvDt.
            dt.Rows.Add(docentry, instid, sumapplied)
            t = "A"
        End If
        Return t
    End Function

#Region "SAP"


    ''' <summary>
    ''' Posts a cash deposit built from one deposit row and returns its AbsEntry as text. On any
    ''' failure it returns text starting "Error dep efe" with the exception message instead of
    ''' throwing.
    ''' </summary>
    Private Function DoDepositCash(drdep As DataRow) As String
        Dim IdentificadorUnico As String
        Dim oDepSvc As SAPbobsCOM.DepositsService

        Try
            ' The deposits service is fetched from the company connection on each call, so nothing
            ' is cached between deposits.
            Dim oDepCash = _erpConn.GetCompanyService()

            With oDepCash
                oDepSvc = .GetBusinessService(SAPbobsCOM.ServiceTypes.DepositsService)
            End With

            Dim oDep As SAPbobsCOM.Deposit
            oDep = oDepSvc.GetDataInterface(SAPbobsCOM.DepositsServiceDataInterfaces.dsDeposit)

            ''Se requiere realizar Deposito en efectivo
            oDep.DepositType = SAPbobsCOM.BoDepositTypeEnum.dtCash
            ' Currency and the allocation account come from application settings, so every deposit
            ' posted here shares them.
            oDep.DepositCurrency = System.Configuration.ConfigurationManager.AppSettings("Currency")
            oDep.AllocationAccount = System.Configuration.ConfigurationManager.AppSettings("AcctCash")
            oDep.DepositAccount = drdep("GlAccount") 'cuenta contable
            oDep.TotalLC = drdep("CASH_SUM")
            ' The journal remark keeps the full untrimmed receipt number, while BankReference is
            ' cut to at most 11 characters.
            oDep.JournalRemarks = drdep("receipt_num").ToString
            '' Tomando los ultimos 11 caracteres del deposito 
            Dim mystr As String = drdep("receipt_num").ToString.Trim
            If mystr.Length > 11 Then
                oDep.BankReference = mystr.Substring(mystr.Length - 11)
            Else
                oDep.BankReference = mystr
            End If
            oDep.Bank = drdep("BANK_ID").ToString
            oDep.BankAccountNum = drdep("ACCOUNT_NUM")
            oDep.DepositDate = drdep("Date_")

            Dim oDepRet As SAPbobsCOM.DepositParams
            ' AddDeposit posts the document in SAP, and the returned DepositParams carries the
            ' AbsEntry used as the result.
            oDepRet = oDepSvc.AddDeposit(oDep)

            MyLog.Log("Deposito creado (Efectivo) " & oDepRet.AbsEntry.ToString())
            IdentificadorUnico = oDepRet.AbsEntry.ToString()

        Catch ex As Exception
            ' The failure is logged and turned into a result string, so the caller must inspect
            ' the text to tell success from error.
            MyLog.Log("Error creando deposito (Efectivo) " & ex.Message)
            IdentificadorUnico = "Error dep efe " & ex.Message
        End Try

        Return IdentificadorUnico
    End Function

    ''' <summary>
    ''' Same steps as DoDepositCash, except that the total comes from CHECK_SUM and the allocation
    ''' account from the AcctChecks setting, with its own log text and the error prefix "Error dep
    ''' cheq". DepositType is set to the same value as in DoDepositCash.
    ''' </summary>
    Private Function DoDepositCheck(drdep As DataRow) As String
        Dim IdentificadorUnico As String
        Dim oDepSvc As SAPbobsCOM.DepositsService

        Try
            Dim oDepCash = _erpConn.GetCompanyService()

            With oDepCash
                oDepSvc = .GetBusinessService(SAPbobsCOM.ServiceTypes.DepositsService)
            End With

            Dim oDep As SAPbobsCOM.Deposit
            oDep = oDepSvc.GetDataInterface(SAPbobsCOM.DepositsServiceDataInterfaces.dsDeposit)

            ''Se requiere realizar Deposito en efectivo
            oDep.DepositType = SAPbobsCOM.BoDepositTypeEnum.dtCash
            oDep.DepositCurrency = System.Configuration.ConfigurationManager.AppSettings("Currency")
            oDep.AllocationAccount = System.Configuration.ConfigurationManager.AppSettings("AcctChecks")
            oDep.DepositAccount = drdep("GlAccount") 'cuenta contable
            oDep.TotalLC = drdep("CHECK_SUM")
            oDep.JournalRemarks = drdep("receipt_num").ToString
            '' Tomando los ultimos 11 caracteres del deposito 
            Dim mystr As String = drdep("receipt_num").ToString.Trim
            If mystr.Length > 11 Then
                oDep.BankReference = mystr.Substring(mystr.Length - 11)
            Else
                oDep.BankReference = mystr
            End If
            oDep.Bank = drdep("BANK_ID").ToString
            oDep.BankAccountNum = drdep("ACCOUNT_NUM")
            oDep.DepositDate = drdep("Date_")

            Dim oDepRet As SAPbobsCOM.DepositParams
            oDepRet = oDepSvc.AddDeposit(oDep)

            MyLog.Log("Deposito creado (Cheques) " & oDepRet.AbsEntry.ToString())
            IdentificadorUnico = oDepRet.AbsEntry.ToString()

        Catch ex As Exception
            MyLog.Log("Error creando deposito (Cheques) " & ex.Message)
            IdentificadorUnico = "Error dep cheq " & ex.Message
        End Try

        Return IdentificadorUnico
    End Function


    ''' <summary>
    ''' Texto de un valor listo para ir entre comillas simples en SQL
    ''' </summary>
    Private Function SqlValue(value As Object) As String
        ' Doubles each single quote so the text can sit between quotes in SQL, for example "a'b"
        ' becomes "a''b". Concatenating with "" turns Nothing into an empty string.
        Return CStr("" & value).Replace("'", "''")
    End Function


    ''' <summary>
    ''' Pagar subdepositos
    ''' </summary>
    Public Overrides Function SyncPaymentsSubDep() As String

        ' The builder is shared by all rows and cleared with Length = 0 before each statement is
        ' built.
        Dim sqlUpdate As New StringBuilder
        Try
            Dim ds As DataSet
            ds = GetPendingSubDeposits()

            ' A missing dataset or an empty table skips straight to the "[0]" result.
            If Not ds Is Nothing AndAlso ds.Tables("t_bank_deposit").Rows.Count > 0 Then
                WriteToUi("Total de Depositos " & ds.Tables("t_bank_deposit").Rows.Count.ToString)


                For Each drdep In ds.Tables("t_bank_deposit").Rows

                    Try

                        ''LastDep: Contiene el Ultimo deposito procesado
                        ''CurrDep: Identificación del Deposito a procesar
                        Dim CurrDep As String

                        ' The key joins bank, account, receipt and cash sum. The cash sum is
                        ' formatted with ToString, so its text depends on the current culture.
                        CurrDep = drdep("bank_id") & "_" & drdep("account_num") & "_" & drdep("receipt_num") & "_" & drdep("cash_sum").ToString


                        MyLog.Log("LastDep " & LastDeposit & " CurrDep " & CurrDep)


                        ' Only a row identical to the one just before it is skipped, and a skipped
                        ' row gets no status update. LastDeposit is not local, so its value
                        ' survives between calls, and the first row of a run is skipped if it
                        ' matches the last row of the previous run.
                        If CurrDep = LastDeposit Then
                            MyLog.Log("Avanzando a próximo depósito este ya había sido procesado " & LastDeposit & " " & CurrDep)
                            Continue For
                        End If

                        LastDeposit = CurrDep

                        ' Each flag allows one processing routine. It is cleared when its invoice
                        ' set cannot be summed.
                        Dim toCashPMT As Boolean = True
                        Dim toABackPMT As Boolean = True

                        Dim toCheckPMT As Boolean = True


                        Dim DsFacPend As DataSet
                        Dim DsFacPendDep As DataSet
                        Dim DsFacPendCheq As DataSet

                        DsFacPend = GetFacturasAbiertas(drdep("serie_id"), drdep("doc_num"))
                        DsFacPendDep = GetFacturasAbiertasDepositos(drdep("serie_id"), drdep("doc_num"))
                        DsFacPendCheq = GetFacturasAbiertasCheques(drdep("serie_id"), drdep("doc_num"))

                        Dim PendTotal As Double = 0
                        'Solo aplica a pago efectivo

                        Try
                            PendTotal = Convert.ToDouble(DsFacPend.Tables(0).Compute("SUM(PendTotal)", String.Empty))
                        Catch
                            toCashPMT = False
                        End Try

                        Try
                            PendTotal = PendTotal + Convert.ToDouble(DsFacPendDep.Tables(0).Compute("SUM(PendTotal)", String.Empty))
                        Catch
                            toABackPMT = False
                        End Try


                        Try
                            PendTotal = PendTotal + Convert.ToDouble(DsFacPendCheq.Tables(0).Compute("SUM(PendTotal)", String.Empty))
                        Catch
                            toCheckPMT = False
                        End Try


                        ' The combined balance of all three sets is compared with cash_sum alone.
                        ' With cash_sum 600 and PendTotal 500, the row goes to the else branch and
                        ' is marked with the excess message.
                        If PendTotal >= drdep("cash_sum") Then


                            ' The same BankSumTotal is handed to each routine in turn: cash, then
                            ' deposit, then check invoices.
                            Dim BankSumTotal As Double = drdep("cash_sum")
                            Dim slBank As String = ""
                            Dim slErr As String = ""

                            MyLog.Log("Deposito " & drdep("bank_id") & " " & drdep("account_num") & " " & drdep("receipt_num") & " " & BankSumTotal.ToString)

                            If toCashPMT Then
                                ProcesarPagosEfectivoSubdeposito(DsFacPend, BankSumTotal, drdep)
                            End If

                            If toABackPMT Then
                                ProcesarPagosDespositosSubdeposito(DsFacPendDep, BankSumTotal, drdep)
                            End If

                            If toCheckPMT Then
                                ProcesarPagoschequeSubdeposito(DsFacPendCheq, BankSumTotal, drdep)
                            End If

                            Dim rowComments As String = ""

                            sqlUpdate.Length = 0

                            ' The database name is placed into the statement as it appears in the
                            ' settings, and the filter values below are escaped with SqlValue.
                            sqlUpdate.Append(" UPDATE " & System.Configuration.ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_bank_deposit_row ")
                            ' A status of '2' is written only on this path. The rejection and
                            ' error paths write '0' together with a reason.
                            sqlUpdate.Append(" SET esfa_status = '2' ")
                            ' rowComments is always empty here, so a successful row has its
                            ' comments cleared.
                            sqlUpdate.Append(" ,comments = '" & Mid(rowComments.Replace("'", ""), 1, 1000) & "' ")
                            ' The row is identified by five columns. cash_sum is compared as
                            ' quoted text, so its string form must be one the database can match
                            ' against the stored value.
                            sqlUpdate.Append(" WHERE doc_entry = '" & SqlValue(drdep("doc_entry")) & "'")
                            sqlUpdate.Append(" AND bank_id = '" & SqlValue(drdep("bank_id")) & "'")
                            sqlUpdate.Append(" AND account_num = '" & SqlValue(drdep("account_num")) & "'")
                            sqlUpdate.Append(" AND cash_sum = '" & SqlValue(drdep("cash_sum")) & "'")
                            sqlUpdate.Append(" AND receipt_num = '" & SqlValue(drdep("receipt_num")) & "'")
                            MyLog.Log("Depósito totalmente procesado " & drdep("doc_entry") & "|" & drdep("bank_id") & "|" & drdep("account_num") & "|" & drdep("receipt_num") & " " & sqlUpdate.ToString)


                            WriteToUi("Depósito totalmente procesado " & drdep("doc_entry") & "|" & drdep("bank_id") & "|" & drdep("account_num") & "|" & drdep("receipt_num"))
                            ' The update runs after logging. If it throws, the row-level Catch
                            ' overwrites the status with '0' and the exception text.
                            DBManager.ExecuteNonQuery(sqlUpdate.ToString(), -1)
                        Else
                            sqlUpdate.Length = 0

                            sqlUpdate.Append(" UPDATE " & System.Configuration.ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_bank_deposit_row ")
                            sqlUpdate.Append(" SET esfa_status = '0' ")
                            ' A fixed reason is stored when the invoice balances do not cover the
                            ' deposit amount.
                            sqlUpdate.Append(" ,comments = 'EL MONTO DEL DEPOSITO EXCEDE A LA SUMA DEL SALDO DE LAS FACTURAS ASOCIADAS' ")
                            sqlUpdate.Append(" WHERE doc_entry = '" & SqlValue(drdep("doc_entry")) & "'")
                            sqlUpdate.Append(" AND bank_id = '" & SqlValue(drdep("bank_id")) & "'")
                            sqlUpdate.Append(" AND account_num = '" & SqlValue(drdep("account_num")) & "'")
                            sqlUpdate.Append(" AND cash_sum = '" & SqlValue(drdep("cash_sum")) & "'")
                            sqlUpdate.Append(" AND receipt_num = '" & SqlValue(drdep("receipt_num")) & "'")
                            MyLog.Log("EL MONTO DEL DEPOSITO EXCEDE A LA SUMA DEL SALDO DE LAS FACTURAS ASOCIADAS " & drdep("doc_entry") & "|" & drdep("bank_id") & "|" & drdep("account_num") & "|" & drdep("receipt_num") & " " & sqlUpdate.ToString)
                            WriteToUi("EL MONTO DEL DEPOSITO EXCEDE A LA SUMA DEL SALDO DE LAS FACTURAS ASOCIADAS " & drdep("doc_entry") & "|" & drdep("bank_id") & "|" & drdep("account_num") & "|" & drdep("receipt_num"))
                            DBManager.ExecuteNonQuery(sqlUpdate.ToString(), -1)
                        End If
                    Catch ex As Exception

                        ' Any exception in this row, from the balance sums, the processing
                        ' routines or the success update, lands here. Quotes in the message are
                        ' removed rather than escaped, and the loop continues with the next row.
                        sqlUpdate.Length = 0

                        sqlUpdate.Append(" UPDATE " & System.Configuration.ConfigurationManager.AppSettings("eSFADB") & ".dbo.t_bank_deposit_row ")
                        sqlUpdate.Append(" SET esfa_status = '0' ")
                        sqlUpdate.Append(" ,comments = '" & ex.Message.Replace("'", "") & "' ")
                        sqlUpdate.Append(" WHERE doc_entry = '" & SqlValue(drdep("doc_entry")) & "'")
                        sqlUpdate.Append(" AND bank_id = '" & SqlValue(drdep("bank_id")) & "'")
                        sqlUpdate.Append(" AND account_num = '" & SqlValue(drdep("account_num")) & "'")
                        sqlUpdate.Append(" AND cash_sum = '" & SqlValue(drdep("cash_sum")) & "'")
                        sqlUpdate.Append(" AND receipt_num = '" & SqlValue(drdep("receipt_num")) & "'")
                        MyLog.Log("ERROR PROCESANDO SUBDEPOSITO " & drdep("doc_entry") & "|" & drdep("bank_id") & "|" & drdep("account_num") & "|" & drdep("receipt_num") & " " & sqlUpdate.ToString)
                        WriteToUi("ERROR PROCESANDO SUBDEPOSITO " & drdep("doc_entry") & "|" & drdep("bank_id") & "|" & drdep("account_num") & "|" & drdep("receipt_num"))

                        ' If this update fails too, the exception leaves the inner Try, stops the
                        ' loop and is returned by the outer handler as "[1]".
                        DBManager.ExecuteNonQuery(sqlUpdate.ToString(), -1)

                    End Try
                Next

            End If

            Return "[0] Sincronizacion de pagos finalizado"
        Catch ex As Exception
            ' Only failures outside the per-row handling reach here, such as a missing
            ' t_bank_deposit table or a failed error update.
            MyLog.LogError(ex, "syncPayments")
            Return "[1] " & ex.Message
        End Try

    End Function


#End Region


End Class
