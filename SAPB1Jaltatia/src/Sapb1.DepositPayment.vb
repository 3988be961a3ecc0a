' Posts one incoming customer payment to the ERP through the DI API, paid by bank transfer for a
' single deposit row, then writes that deposit's details into user fields on the invoice it pays.
' SendPaymentDepositInst fills a Payments object from the header row and stores the deposit,
' rounded, in a dictionary of deposit lines keyed by VM_REFERENCE. It also passes the deposit to
' AddUpdDt with the table from InvDt, whose rows become the payment's invoice lines. The invoices
' are reopened and updated only after the payment's Add succeeds. Results go back as a status
' string prefixed "[0]" or "[1]".
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Configuration
Imports System.Linq
Imports cBase
Imports [cInt]
Imports cytenor.application.esfa

Partial Public Class Sapb1
    Inherits cBase.BaseImplementation
    Friend Function SendPaymentDepositInst(thePayment As DataRow, thePaymentDeposits As DataRow, ByVal depositBol As String) As String
        Dim smallMessage As String = ""
        _startTime = Now
        ' This read is outside the Try, so a setting that cannot convert to Integer throws to the
        ' caller instead of producing a "[1]" message.
        Dim Precision As Integer = ConfigurationManager.AppSettings("PymtPrecision")
        Try
            ' Keys are later passed to GetByKey on invoices, so VM_REFERENCE is used as the
            ' invoice's document key. Each value lists that invoice's deposits in the order they
            ' were added.
            Dim pmtsDeposits As New Dictionary(Of Integer, DataTable)
            If _erpConn.Connected Then

                Dim localPayment As SAPbobsCOM.Payments = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oIncomingPayments)
                localPayment.DocType = SAPbobsCOM.BoRcptTypes.rCustomer
                If thePayment("p_hand_written") = "Y" Then
                    localPayment.HandWritten = SAPbobsCOM.BoYesNoEnum.tYES
                Else
                    localPayment.HandWritten = SAPbobsCOM.BoYesNoEnum.tNO
                End If
                localPayment.DocDate = thePayment("p_doc_date")
                localPayment.DueDate = thePayment("p_doc_date")
                localPayment.CardCode = thePayment("p_card_code").ToString.Trim
                localPayment.Series = ConfigurationManager.AppSettings("PymtInvSeries")

                ' Mid keeps at most the first eight characters of the deposit reference; a shorter
                ' string is kept whole.
                localPayment.Reference1 = Mid(depositBol, 1, 8)
                localPayment.CounterReference = Mid(depositBol, 1, 8)

                Dim InvToPay As DataTable = InvDt()
                ' No cash portion, so the whole payment is carried by TransferSum, set below.
                localPayment.CashSum = 0.0
                localPayment.TransferAccount = GetAccCode(ConfigurationManager.AppSettings("PymtInvDepAccount"))
                localPayment.TransferDate = Convert.ToDateTime(thePaymentDeposits("LINK_DATE"))

                Dim depositLines As DataTable
                ' The dictionary is new on every call, so here the Else branch builds the table
                ' for the one deposit row passed in.
                If pmtsDeposits.ContainsKey(thePaymentDeposits("VM_REFERENCE")) Then
                    pmtsDeposits(thePaymentDeposits("VM_REFERENCE")).Rows.Add(thePaymentDeposits("DEPOSIT_NUM"), thePaymentDeposits("DEPOSIT_DATE"), thePaymentDeposits("BANK_ID"), Math.Round(thePaymentDeposits("sum_applied"), Precision))

                Else
                    depositLines = New DataTable("DepositosPago")
                    ' Column types are copied from the source values so the Rows.Add below stores
                    ' them without conversion.
                    depositLines.Columns.Add("DEPOSIT_NUM", thePaymentDeposits("DEPOSIT_NUM").GetType)
                    depositLines.Columns.Add("DEPOSIT_DATE", thePaymentDeposits("DEPOSIT_DATE").GetType)
                    depositLines.Columns.Add("BANK_ID", GetType(String))
                    depositLines.Columns.Add("Monto", GetType(Double))
                    depositLines.Rows.Add(thePaymentDeposits("DEPOSIT_NUM"), thePaymentDeposits("DEPOSIT_DATE"), thePaymentDeposits("BANK_ID"), Math.Round(thePaymentDeposits("sum_applied"), Precision))

                    pmtsDeposits.Add(thePaymentDeposits("VM_REFERENCE"), depositLines)
                End If

                With localPayment


                    ' The same rounded amount goes to the transfer total, the invoice line through
                    ' AddUpdDt, and the Monto column. For example, with Precision 2 a sum_applied
                    ' of 1250.456 becomes 1250.46 in all three places.
                    .TransferSum += Math.Round(thePaymentDeposits("sum_applied"), Precision)
                    AddUpdDt(thePaymentDeposits("VM_REFERENCE"), 0, Math.Round(thePaymentDeposits("sum_applied"), Precision), InvToPay)
                    WriteToUi("Abonando Factura (DEPOSITO): " & thePaymentDeposits("VM_REFERENCE") & " monto: " & Math.Round(thePaymentDeposits("sum_applied"), Precision).ToString)
                    MyLog.Log("Agregando Lineas de pagos a facturas para este pago")
                    ' The Invoices collection already holds one line, so the first row fills it.
                    ' Each later row first adds a line and moves to it by its zero-based index.
                    Dim line As Integer = 0
                    MyLog.Log("InvToPay.Rows: " & InvToPay.Rows.Count)
                    For Each invoiceRow As DataRow In InvToPay.Rows
                        If line > 0 Then
                            .Invoices.Add()
                            .Invoices.SetCurrentLine(line)
                        End If
                        .Invoices.DocEntry = invoiceRow("DocEntry")
                        .Invoices.SumApplied = invoiceRow("SumApplied")
                        line += 1
                        MyLog.Log("DocEntry: " & invoiceRow("DocEntry").ToString & " SumApplied: " & invoiceRow("SumApplied").ToString)
                    Next

                    ' Add returns 0 on success. Any other value leaves the payment unposted, and
                    ' GetLastError puts the reason into _sErrMsg.
                    _lRetCode = .Add()
                    If _lRetCode <> 0 Then
                        _erpConn.GetLastError(_lErrCode, _sErrMsg)
                        smallMessage = "[1] Error |" & _sErrMsg
                    Else
                        Dim objectPmtKey As String = ""
                        ' Fetches the key of the payment just added, which is reported after the
                        ' pipe.
                        _erpConn.GetNewObjectCode(objectPmtKey)
                        smallMessage = "[0] Pago enviado |" & objectPmtKey
                        WriteToUi("Pago Procesado actualizando campos de usuario para depositos en facturas.")

                        ' A failed invoice update is only logged and shown. smallMessage keeps its
                        ' "[0]" status, so the caller sees the payment as sent.
                        For Each invKeyValuePair In pmtsDeposits
                            Dim localInv As SAPbobsCOM.Documents = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInvoices)
                            If localInv.GetByKey(invKeyValuePair.Key) Then
                                Dim rowNum As Integer = 1
                                For Each rowDeposit As DataRow In invKeyValuePair.Value.Rows
                                    Dim tmpDeposit As Object = rowDeposit("Monto")
                                    ' Deposits fill up to three numbered field sets in order. A
                                    ' fourth or later deposit overwrites the third set, so the
                                    ' last one wins.
                                    If rowNum = 1 Then
                                        ' The amount is stored as text, whereas the number, date
                                        ' and bank are assigned from the row.
                                        localInv.UserFields.Fields.Item("U_ValTransf").Value = tmpDeposit.ToString
                                        localInv.UserFields.Fields.Item("U_Boleta1").Value = rowDeposit("DEPOSIT_NUM")
                                        localInv.UserFields.Fields.Item("U_FecBoleta1").Value = rowDeposit("DEPOSIT_DATE")
                                        localInv.UserFields.Fields.Item("U_BcoBoleta1").Value = rowDeposit("BANK_ID").ToString
                                    ElseIf rowNum = 2 Then
                                        localInv.UserFields.Fields.Item("U_ValTransf2").Value = tmpDeposit.ToString
                                        localInv.UserFields.Fields.Item("U_Boleta2").Value = rowDeposit("DEPOSIT_NUM")
                                        localInv.UserFields.Fields.Item("U_FecBoleta2").Value = rowDeposit("DEPOSIT_DATE")
                                        localInv.UserFields.Fields.Item("U_BcoBoleta2").Value = rowDeposit("BANK_ID").ToString
                                    Else
                                        localInv.UserFields.Fields.Item("U_ValTransf3").Value = tmpDeposit.ToString
                                        localInv.UserFields.Fields.Item("U_Boleta3").Value = rowDeposit("DEPOSIT_NUM")
                                        localInv.UserFields.Fields.Item("U_FecBoleta3").Value = rowDeposit("DEPOSIT_DATE")
                                        localInv.UserFields.Fields.Item("U_BcoBoleta3").Value = rowDeposit("BANK_ID").ToString
                                    End If

                                    rowNum += 1
                                Next
                                ' Update returns nonzero on failure. All field assignments above
                                ' are sent in this single call.
                                If localInv.Update <> 0 Then
                                    _erpConn.GetLastError(_lErrCode, _sErrMsg)
                                    MyLog.Log("[1] Error al actualizar los campos de usuario para depositos en la factura " & invKeyValuePair.Key & "|" & _sErrMsg)
                                    WriteToUi("[1] Error al actualizar los campos de usuario para depositos en la factura " & invKeyValuePair.Key & "|" & _sErrMsg)

                                End If
                            End If
                        Next
                    End If
                    ' Runs whether Add succeeded or not.
                    WriteToUi("Detalles en despositos procesados. " & pmtsDeposits.Count)
                    MyLog.Log(smallMessage)
                End With

            End If
        Catch ex As Exception
            MyLog.LogError(ex, "SendPaymentDepositInst")
            ' The exception text replaces any earlier status, so the caller still gets a "[1]"
            ' message.
            smallMessage = "[1] " & ex.Message
        End Try

        _elapsedTime = Now.Subtract(_startTime)
        WriteToUi(smallMessage & " | Tiempo Transcurrido (segundos) " & _elapsedTime.TotalSeconds.ToString)
        MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString)
        Return smallMessage
    End Function


End Class
