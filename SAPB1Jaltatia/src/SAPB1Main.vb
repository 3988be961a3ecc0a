#Region "Imports"

Imports cBase

#End Region


#Region "Namespaces"

Partial Public Class Sapb1
    Inherits BaseImplementation

#End Region

    ''' <summary>
    ''' Created along with the instance and never replaced, since the field is ReadOnly;
    ''' SendCreditNotes builds documents only while its Connected is true, and reads the last error
    ''' or the new document key from it after Add.
    ''' </summary>
    Private ReadOnly _erpConn As New SAPbobsCOM.Company
    Public SessionId As String = ""

#Region "Methods"


    ''' <summary>
    ''' Adds nothing of its own; the base class does all the work and its result is returned
    ''' unchanged.
    ''' </summary>
    Public Overrides Function SyncInventoryTranfers() As String
        Return MyBase.SyncInventoryTranfers()
    End Function


    ''' <summary>
    ''' Sends each pending credit note to the ERP and records the outcome on its t_credit_note row.
    ''' The outcome is keyed on the first three characters of the result: "[0]" sets status '1' and
    ''' stores the new key, "[2]" stores only the message, and anything else sets status '-' with
    ''' the message. GetPendingCreditNotes selects only status '0', so a "[2]" note is picked up
    ''' again on the next run and a '-' or '1' note is not.
    ''' </summary>
    Public Overrides Function SyncCreditNotes() As String

        ' Holds each row's result only for the branches below; after the loop it is replaced by
        ' the summary text, so the caller sees "[0]" even when single notes failed.
        Dim RetVal As String = ""
        ' Nothing here means the pending query failed; the check below then returns "[1]" at once.
        Dim lRowList As System.Data.DataSet = GetPendingCreditNotes()
        Dim lSql As New System.Text.StringBuilder
        Try
            If lRowList Is Nothing Then
                Return "[1] Error al consultar notas de credito pendientes"
            End If
            ' The table exists under this name because GetPendingCreditNotes adds it as
            ' "t_credit_note".
            For Each lRow As System.Data.DataRow In lRowList.Tables("t_credit_note").Rows
                ' Canceled notes are never sent; status '-' takes them out of the pending set
                ' ('0'), so they are not read again.
                If lRow("canceled") = "Y" Then
                    ' Setting Length to 0 empties the shared builder, so each statement starts
                    ' blank instead of being appended to the previous one.
                    lSql.Length = 0
                    lSql.Append(" UPDATE t_credit_note ")
                    lSql.Append(" SET esfa_status = '-', ")
                    lSql.Append(" error_description = 'Nota de credito cancelada.' ")
                    lSql.Append(" WHERE doc_entry = '" & lRow("DOC_ENTRY") & "'")
                    lSql.Append(" AND system_company_id = '" & lRow("SYSTEM_COMPANY_ID") & "'")
                    MyLog.Log(lSql.ToString)
                    ' Every database call in this class passes -1 as the transaction id.
                    DBManager.ExecuteNonQuery(lSql.ToString(), -1)
                    Continue For
                End If


                ' The detail rows are read by the same doc entry and company id pair that the
                ' updates below use to find the header row.
                Dim lInvoiceData As DataSet = GetCreditNoteDetail(CStr(lRow("DOC_ENTRY")), CStr(lRow("SYSTEM_COMPANY_ID")))
                ' A failed query gives "[2]", so the note stays pending; a query that succeeds
                ' with no rows gives "[1]", which ends it as '-'.
                If lInvoiceData Is Nothing Then
                    RetVal = "[2] Error al consultar detalle de la nota de credito (" & lRow("DOC_ENTRY") & "," & lRow("SYSTEM_COMPANY_ID") & ")"
                ElseIf lInvoiceData.Tables(0).Rows.Count = 0 Then
                    RetVal = "[1] No se encontro detalle para esta nota de credito (" & lRow("DOC_ENTRY") & "," & lRow("SYSTEM_COMPANY_ID") & ")"
                Else
                    RetVal = SendCreditNotes(lRow, lInvoiceData?.Tables("t_credit_note_row"))
                End If
                ' SendCreditNotes returns an empty string when the company is not connected;
                ' turning that into "[2]" keeps the note pending and makes the three-character
                ' checks below possible.
                If RetVal = "" Then
                    RetVal = "[2] Compania ERP no conectada"
                End If
                ' Success text has the form "[0] Nota de credito enviada |12345"; Split on "|"
                ' takes element 1, and Trim gives "12345", the key stored as vm_reference.
                If RetVal.Substring(0, 3) = "[0]" Then
                    ' Exito
                    lSql.Length = 0
                    lSql.Append(" UPDATE t_credit_note ")
                    lSql.Append(" SET esfa_status = '1', ")
                    lSql.Append(" vm_reference = '" & RetVal.Split("|"c)(1).Trim & "' ")
                    lSql.Append(" WHERE doc_entry = '" & lRow("DOC_ENTRY") & "'")
                    lSql.Append(" AND system_company_id = '" & lRow("SYSTEM_COMPANY_ID") & "'")
                    MyLog.Log(lSql.ToString)
                    DBManager.ExecuteNonQuery(lSql.ToString(), -1)

                    ' This value does not reach the caller; the summary after the loop replaces
                    ' it.
                    RetVal = "[0] Nota de credito sincronizada exitosamente "
                    Continue For
                End If

                ' esfa_status is left at '0', so only error_description changes and the note is
                ' retried on the next run.
                If RetVal.Substring(0, 3) = "[2]" Then
                    lSql.Length = 0
                    lSql.Append(" UPDATE t_credit_note ")
                    ' Drops the "[2]" prefix, removes single quotes so the text can sit inside the
                    ' SQL literal, and keeps at most 100 characters. Example: "[2] Compania ERP no
                    ' conectada" is stored as "Compania ERP no conectada".
                    lSql.Append(" SET error_description = '" & Mid(RetVal.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                    lSql.Append(" WHERE doc_entry = '" & lRow("DOC_ENTRY") & "'")
                    lSql.Append(" AND system_company_id = '" & lRow("SYSTEM_COMPANY_ID") & "'")
                    MyLog.Log(lSql.ToString)
                    DBManager.ExecuteNonQuery(lSql.ToString(), -1)
                    WriteToUi(RetVal)
                Else
                    ' Any result other than "[0]" or "[2]", such as "[1]" from an exception, sets
                    ' status '-', which ends retries for this note.
                    lSql.Length = 0
                    lSql.Append(" UPDATE t_credit_note ")
                    lSql.Append(" SET esfa_status = '-', ")
                    lSql.Append(" error_description = '" & Mid(RetVal.Substring(3).Trim.Replace("'", ""), 1, 100) & "' ")
                    lSql.Append(" WHERE doc_entry = '" & lRow("DOC_ENTRY") & "'")
                    lSql.Append(" AND system_company_id = '" & lRow("SYSTEM_COMPANY_ID") & "'")
                    MyLog.Log(lSql.ToString)
                    DBManager.ExecuteNonQuery(lSql.ToString(), -1)
                    WriteToUi(RetVal)
                End If
            Next
            MyLog.Log("Sincronizacion de notas de credito finalizado")
            ' Returned whatever the single rows gave; only an exception escaping the loop changes
            ' it.
            RetVal = "[0] Sincronizacion de notas de credito finalizado"
        Catch ex As Exception
            ' An exception stops the loop midway; rows already updated keep their new status, and
            ' the rest stay pending.
            RetVal = "[1] " & ex.Message
            MyLog.LogError(ex, "SyncCreditNotes")
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Builds an ERP credit note against an invoice that was already sent. It copies invoice
    ''' references and FEL data into user fields and adds one line per invoice detail row, each
    ''' linked back to the invoice. It returns "[0] ...|key", "[1] ...", "[2] ...", or an empty
    ''' string when the company is not connected.
    ''' </summary>
    Public Overrides Function SendCreditNotes(theDt As DataRow, theDtDetail As DataTable) As String
        Dim RetCode As String = ""
        ' Timing runs from here to the UI message at the end. Each early Exit Function returns the
        ' value assigned to the function name and skips that message.
        _startTime = Now
        Try
            ' When not connected, nothing runs, and RetCode is returned as the empty string.
            If _erpConn.Connected Then
                ' The invoice is found by the note's base_doc_num and base_series. Row 0 of
                ' "T_INVOICE" is read directly, so an empty result throws and is caught below as
                ' "[1]".
                Dim DataSet = GetInvoice(CStr(theDt("base_doc_num")), CStr(theDt("base_series")))

                ' A note is built only against an invoice whose ESFA_STATUS is "1". Otherwise
                ' "[2]" keeps the note pending until the invoice qualifies.
                If DataSet.Tables("T_INVOICE").Rows(0)("ESFA_STATUS").ToString() <> "1" Then
                    SendCreditNotes = "[2] La Factura para esta nota de credito no ha sido enviada a SAP."
                    Exit Function
                End If
                Dim vCreditMemo As SAPbobsCOM.Documents = _erpConn.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oCreditNotes)
                'cargar documento
                vCreditMemo.DocType = SAPbobsCOM.BoDocumentTypes.dDocument_Items

                ' Only "Y" marks the note hand-written; any other value gives tNO.
                If theDt("hand_written") = "Y" Then
                    vCreditMemo.HandWritten = SAPbobsCOM.BoYesNoEnum.tYES
                Else
                    vCreditMemo.HandWritten = SAPbobsCOM.BoYesNoEnum.tNO
                End If

                ' The invoice's VM_REFERENCE serves here as the original reference, below as each
                ' line's BaseEntry, and through GetDocNum as the document references.
                vCreditMemo.OriginalRefNo = CStr(DataSet.Tables("T_INVOICE").Rows(0)("VM_REFERENCE"))
                vCreditMemo.OriginalRefDate = CDate(DataSet.Tables("T_INVOICE").Rows(0)("DOC_DATE"))
                vCreditMemo.DocDate = CDate(theDt("doc_date"))
                vCreditMemo.DocDueDate = CDate(theDt("doc_due_date"))
                vCreditMemo.TaxDate = CDate(theDt("doc_date"))

                ' NIT and customer name come from the invoice, not from the note row.
                vCreditMemo.UserFields.Fields.Item("U_SNNit").Value = DataSet.Tables("T_INVOICE").Rows(0)("NIT")
                vCreditMemo.UserFields.Fields.Item("U_SNNombre").Value = DataSet.Tables("T_INVOICE").Rows(0)("CARD_NAME")
                vCreditMemo.UserFields.Fields.Item("U_DoctoGenServ").Value = "N"
                ' The FEL document is looked up by the note's own doc_num and series.
                Dim lFelData As DataSet = GetFelDocumentInvoice(theDt("doc_num").ToString(), CStr(theDt("series")))

                ' With no FEL row, the result is "[1]", which ends the note; with a row whose
                ' FEL_PREIMPRESO cannot be assigned, it is "[2]", which keeps it pending.
                If lFelData.Tables("T_FEL").Rows.Count > 0 Then
                    Try
                        vCreditMemo.UserFields.Fields.Item("U_DoctoNo").Value = lFelData.Tables("T_FEL").Rows(0)("FEL_PREIMPRESO")
                    Catch ex As Exception
                        SendCreditNotes = "[2] Esta nota de credito no ha sido firmada en FEL"
                        Exit Function
                    End Try

                Else
                    SendCreditNotes = "[1] Esta nota de credito no tiene creada su documento FEL"
                    Exit Function
                End If


                ' Get official FEL info.
                Dim ResData As DataSet = GetFelResolutionData(CStr(lFelData.Tables("T_FEL").Rows(0)("SERIES")))
                ' Resolution data is optional: with no row, these fields and NumAtCard stay unset,
                ' and the note is still added.
                If ResData.Tables("FE_RES").Rows.Count > 0 Then
                    vCreditMemo.UserFields.Fields.Item("U_FE_Establecimiento").Value = ResData.Tables("FE_RES").Rows(0)("U_CodigoEst")
                    vCreditMemo.UserFields.Fields.Item("U_DoctoNoAdmin").Value = ResData.Tables("FE_RES").Rows(0)("U_Siguiente").ToString
                    vCreditMemo.UserFields.Fields.Item("U_DoctoSerieAdmin").Value = ResData.Tables("FE_RES").Rows(0)("U_Serie")
                    vCreditMemo.UserFields.Fields.Item("U_FE_Status").Value = "02"
                    ' ADENDA1 is stored with &lt; and &gt; turned back into < and >.
                    vCreditMemo.UserFields.Fields.Item("U_FE_Mensaje").Value = "Documento creado exitosamente | Respuesta XML Guatefacturas = " & lFelData.Tables("T_FEL").Rows(0)("ADENDA1").ToString().Replace("&lt;", "<").Replace("&gt;", ">")
                    vCreditMemo.UserFields.Fields.Item("U_Direccion").Value = lFelData.Tables("T_FEL").Rows(0)("ADDRESS")
                    vCreditMemo.UserFields.Fields.Item("U_Nombre").Value = lFelData.Tables("T_FEL").Rows(0)("CARD_NAME")
                    vCreditMemo.UserFields.Fields.Item("U_FE_IDGFace").Value = lFelData.Tables("T_FEL").Rows(0)("FEL_AUT")
                    vCreditMemo.UserFields.Fields.Item("U_DoctoSerie").Value = lFelData.Tables("T_FEL").Rows(0)("FEL_SERIE")
                    vCreditMemo.UserFields.Fields.Item("U_DoctoFiscal").Value = "S"
                    vCreditMemo.UserFields.Fields.Item("U_FE_Res").Value = ResData.Tables("FE_RES").Rows(0)("Code")
                    vCreditMemo.UserFields.Fields.Item("U_NCSerie").Value = ResData.Tables("FE_RES").Rows(0)("U_Serie")
                    ' Joins serie and preimpreso with a dash; serie "A" and preimpreso "100" give
                    ' "A-100".
                    vCreditMemo.NumAtCard = lFelData.Tables("T_FEL").Rows(0)("FEL_SERIE") & "-" & lFelData.Tables("T_FEL").Rows(0)("FEL_PREIMPRESO")
                    MyLog.Log("vInvoice.NumAtCard: " & vCreditMemo.NumAtCard)
                    MyLog.Log("vInvoice.UserFields.Fields.Item(U_NCSerie).Value " & vCreditMemo.UserFields.Fields.Item("U_NCSerie").Value)


                End If
                ' The note's comments are followed by its series, number and doc_entry, so the ERP
                ' document can be traced back to the source row.
                vCreditMemo.Comments = theDt("comments") & ", serie: " & theDt("series") & ", numero: " & theDt("doc_num") & ", doc eSFA: " & theDt("doc_entry")
                'agregar valores
                vCreditMemo.CardCode = CStr(theDt("card_code"))
                ' CInt throws when GetSlpCodeByUser gives non-numeric text; the exception is
                ' caught below as "[1]".
                vCreditMemo.SalesPersonCode = CInt(GetSlpCodeByUser(CStr(theDt("slp_code"))))
                vCreditMemo.DocObjectCode = SAPbobsCOM.BoObjectTypes.oCreditNotes

                ' The values from here through U_FE_MP_Concepto are fixed for every credit note
                ' this method creates.
                vCreditMemo.UserFields.Fields.Item("U_Reversion").Value = "ANULACION"
                vCreditMemo.UserFields.Fields.Item("U_Motivo").Value = "10"
                vCreditMemo.UserFields.Fields.Item("U_DoctoRefNo").Value = GetDocNum(CStr(DataSet.Tables("T_INVOICE").Rows(0)("VM_REFERENCE")))

                vCreditMemo.UserFields.Fields.Item("U_DoctoRef").Value = "00003"

                vCreditMemo.UserFields.Fields.Item("U_FE_MP_Concepto").Value = "02"
                vCreditMemo.UserFields.Fields.Item("U_FE_MP_DocVin").Value = GetDocNum(CStr(DataSet.Tables("T_INVOICE").Rows(0)("VM_REFERENCE")))

                ' The lines come from the invoice's detail, found by its DOC_ENTRY and
                ' SYSTEM_COMPANY_ID, not from the note's own rows.
                Dim dtLineas As DataSet = GetInvoiceDetail(CStr(DataSet.Tables("T_INVOICE").Rows(0)("DOC_ENTRY")), CStr(DataSet.Tables("T_INVOICE").Rows(0)("SYSTEM_COMPANY_ID")))
                ' A failed detail query gives "[2]", so the note is retried; an empty table adds
                ' no lines but still calls Add.
                If dtLineas Is Nothing Then
                    SendCreditNotes = "[2] Error al consultar detalle de la factura para esta nota de credito."
                    Exit Function
                End If
                ' Lines already holds one line, so Add is called only from the second row on.
                ' BaseLine is the row's position in the result: three invoice rows give BaseLine
                ' 0, 1 and 2.
                If dtLineas.Tables(0).Rows.Count > 0 Then
                    'cargar lineas de documento
                    For i = 0 To dtLineas.Tables(0).Rows.Count - 1

                        If i > 0 Then
                            vCreditMemo.Lines.Add()
                        End If
                        vCreditMemo.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oInvoices
                        vCreditMemo.Lines.BaseEntry = CInt(DataSet.Tables("T_INVOICE").Rows(0)("VM_REFERENCE"))
                        vCreditMemo.Lines.BaseLine = i

                        vCreditMemo.Lines.UserFields.Fields.Item("U_Tipo").Value = "B"
                    Next i
                End If

                ' Add returns 0 on success; any other value sends the code to GetLastError, which
                ' fills the error code and message.
                _lRetCode = vCreditMemo.Add()

                'verificar resultado
                If _lRetCode <> 0 Then
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)
                    RetCode = "[1] Error |" & _sErrMsg

                Else
                    Dim vSAP_Invoice As String = ""
                    ' GetNewObjectCode fills in the new document's key, which is put after "|" so
                    ' SyncCreditNotes can split it out.
                    _erpConn.GetNewObjectCode(vSAP_Invoice)

                    RetCode = "[0] Nota de credito enviada |" & vSAP_Invoice
                End If
                MyLog.Log(RetCode)
            End If
        Catch ex As Exception
            MyLog.LogError(ex, "sendCreditNotes")
            ' Any exception becomes "[1]", so SyncCreditNotes sets the note to '-' and does not
            ' retry it.
            RetCode = "[1] " & ex.Message
        End Try
        _elapsedTime = Now.Subtract(_startTime)
        ' The elapsed seconds go to the UI and the log together with the result.
        WriteToUi(RetCode & " elapsed time: " & _elapsedTime.TotalSeconds.ToString() & " sec")
        MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString())

        Return RetCode
    End Function

    ''' <summary>
    ''' Returns a DataSet holding one table, "t_credit_note", with every note whose esfa_status is
    ''' '0'; on any error, it logs and returns Nothing.
    ''' </summary>
    Friend Function GetPendingCreditNotes() As DataSet
        Dim lSql As New Text.StringBuilder
        Dim lDs As New DataSet

        Try
            lSql.Append(" SELECT * ")
            lSql.Append(" FROM t_credit_note")
            lSql.Append(" WHERE esfa_status = '0'")
            MyLog.Log("GetPendingInvoices|" & lSql.ToString)
            lDs.Tables.Add(DBManager.GetDatatable(lSql.ToString, False, "t_credit_note", -1))
        Catch ex As Exception
            MyLog.LogError(ex, "GetPendingCreditNotes")
            lDs = Nothing
        End Try
        Return lDs

    End Function

    ''' <summary>
    ''' Returns the note's rows in table "t_credit_note_row". No rows gives an empty table, and an
    ''' error gives Nothing.
    ''' </summary>
    Friend Function GetCreditNoteDetail(ByVal theDocEntry As String, ByVal theCompany As String) As DataSet
        Dim lSql As New Text.StringBuilder
        Dim lDs As New DataSet

        Try


            lSql.Append("SELECT * ")
            lSql.Append("  FROM t_credit_note_row ")
            lSql.Append("  WHERE doc_entry = '" & theDocEntry & "'")
            lSql.Append("  AND system_company_id = '" & theCompany & "'")

            lDs.Tables.Add(DBManager.GetDatatable(lSql.ToString, False, "t_credit_note_row", -1))
        Catch ex As Exception
            MyLog.LogError(ex, "GetCreditNoteDetail")
            lDs = Nothing
        End Try
        Return lDs

    End Function

    ''' <summary>
    ''' Series is quoted but doc_num is written bare, so theDocNum must be numeric text. Returns the
    ''' first matching row, or Nothing when there is no match or on any error, which is not logged.
    ''' </summary>
    Friend Function GetCreditNote(ByVal theDocNum As String, ByVal theSeries As String) As DataRow
        Dim lSql As New Text.StringBuilder
        Dim lDs As New DataSet

        Try


            lSql.Append("SELECT * ")
            lSql.Append("  FROM t_credit_note ")

            lSql.Append("  WHERE series = '" & theSeries & "'")
            lSql.Append("  AND doc_num = " & theDocNum & "")

            lDs.Tables.Add(DBManager.GetDatatable(lSql.ToString, False, "t_credit_note", -1))
            MyLog.Log(lSql.ToString)
            If lDs.Tables(0).Rows.Count > 0 Then
                Return lDs.Tables(0).Rows(0)
            End If
        Catch ex As Exception
            lDs = Nothing
        End Try
        Return Nothing

    End Function



    ''' <summary>
    ''' Columns are listed one by one. SHIP_DATE is wrapped in the #DATE_TO_STRING# and
    ''' #DATE_TO_STRING_FORMAT# tokens, which stay in the text passed to GetDatatable.
    ''' </summary>
    Friend Function GetInvoiceDetail(ByVal theDocEntry As String, ByVal theCompany As String) As DataSet
        Dim lSql As New Text.StringBuilder
        Dim lDs As New DataSet

        Try


            lSql.Append("SELECT LINE_NUM ")
            lSql.Append(" ,SYSTEM_COMPANY_ID ")
            lSql.Append(" ,DOC_ENTRY ")
            lSql.Append(" ,TARGET_TYPE ")
            lSql.Append(" ,TARGET_ENTRY ")
            lSql.Append(" ,BASE_REF ")
            lSql.Append(" ,BASE_TYPE ")
            lSql.Append(" ,BASE_ENTRY ")
            lSql.Append(" ,BASE_LINE ")
            lSql.Append(" ,LINE_STATUS ")
            lSql.Append(" ,ITEM_CODE ")
            lSql.Append(" ,DESCRIPTION ")
            lSql.Append(" ,QUANTITY ")
            lSql.Append(" ,#DATE_TO_STRING#(SHIP_DATE,#DATE_TO_STRING_FORMAT#) as SHIP_DATE ")
            lSql.Append(" ,OPEN_QTY ")
            lSql.Append(" ,PRICE ")
            lSql.Append(" ,CURRENCY ")
            lSql.Append(" ,RATE ")
            lSql.Append(" ,DISC_PRCNT ")
            lSql.Append(" ,LINE_TOTAL ")
            lSql.Append(" ,TOTAL_FRGN ")
            lSql.Append(" ,OPEN_SUM ")
            lSql.Append(" ,OPEN_SUM_FC ")
            lSql.Append(" ,WHS_CODE ")
            lSql.Append(" ,SLP_CODE ")
            lSql.Append(" ,COMMISSION ")
            lSql.Append(" ,TAX_STATUS ")
            lSql.Append(" ,VAT_PRCNT ")
            lSql.Append(" ,TAX_TYPE ")
            lSql.Append(" ,TAX_CODE ")
            lSql.Append(" ,VAT_SUM ")
            lSql.Append(" ,VAT_SUM_FRGN ")
            lSql.Append(" ,BASE_QTY ")
            lSql.Append(" ,BASE_OPEN_QTY ")
            lSql.Append(" ,FAMILY_ID ")
            lSql.Append(" ,FAMILY_DSC ")
            lSql.Append(" ,BRAND_ID ")
            lSql.Append(" ,BRAND_DSC ")
            lSql.Append(" ,FLAVOR_ID ")
            lSql.Append(" ,FLAVOR_DSC ")
            lSql.Append(" ,PROMOTIONAL ")
            lSql.Append(" ,SELLING_UM ")
            lSql.Append(" ,ACCT_CODE ")
            lSql.Append(" ,STOCK_UM ")
            lSql.Append(" ,SELLING_QTY ")
            lSql.Append("  FROM T_INVOICE_ROW ")

            ' There is no ORDER BY, so rows come in the order the database returns them;
            ' SendCreditNotes uses that position as BaseLine.
            lSql.Append("  WHERE DOC_ENTRY = '" & theDocEntry & "'")
            lSql.Append("  AND SYSTEM_COMPANY_ID = '" & theCompany & "'")
            ' The table is named "t_invoice_row", but SendCreditNotes reads it as Tables(0).
            lDs.Tables.Add(DBManager.GetDatatable(lSql.ToString, False, "t_invoice_row", -1))
        Catch ex As Exception
            MyLog.LogError(ex, "GetInvoiceDetail")
            lDs = Nothing
        End Try
        Return lDs

    End Function

    ''' <summary>
    ''' Joins t_invoice to t_user on slp_code = user_id, so an invoice whose slp_code matches no
    ''' user is left out. The slp_code it returns is the user's vendedor_id. Rows are ordered by
    ''' series and then doc_num.
    ''' </summary>
    Friend Function GetPendingInvoices() As DataSet
        Dim lSql As New Text.StringBuilder
        Dim lDs As New DataSet

        Try


            lSql.Append(" SELECT a.doc_entry, ")
            lSql.Append(" a.system_company_id, ")
            lSql.Append(" a.doc_num, ")
            lSql.Append(" a.doc_type, ")
            lSql.Append(" a.canceled, ")
            lSql.Append(" a.hand_written, ")
            lSql.Append(" a.printed, ")
            lSql.Append(" a.object_type, ")
            lSql.Append(" #DATE_TO_STRING#(a.doc_date,#DATE_TO_STRING_FORMAT#) as doc_date, ")
            lSql.Append(" #DATE_TO_STRING#(a.doc_due_date,#DATE_TO_STRING_FORMAT#) as doc_due_date, ")
            lSql.Append(" a.card_code, ")
            lSql.Append(" a.card_name, ")
            lSql.Append(" a.address, ")
            lSql.Append(" a.vat_sum, ")
            lSql.Append(" a.vat_sum_fc, ")
            lSql.Append(" a.disc_percent, ")
            lSql.Append(" a.disc_sum, ")
            lSql.Append(" a.disc_sum_fc, ")
            lSql.Append(" a.doc_curr, ")
            lSql.Append(" a.doc_rate, ")
            lSql.Append(" a.doc_total, ")
            lSql.Append(" a.doc_total_fc, ")
            lSql.Append(" a.paid_to_date, ")
            lSql.Append(" a.paid_fc, ")
            lSql.Append(" a.ref1, ")
            lSql.Append(" a.ref2, ")
            lSql.Append(" a.comments, ")
            lSql.Append(" a.doc_time, ")
            lSql.Append(" b.vendedor_id as slp_code, ")
            lSql.Append(" a.confirmed, ")
            lSql.Append(" #DATE_TO_STRING#(a.create_date,#DATE_TO_STRING_FORMAT#) as create_date, ")
            lSql.Append(" a.series, ")
            lSql.Append(" a.serie_type, ")
            lSql.Append(" #DATE_TO_STRING#(a.tax_date,#DATE_TO_STRING_FORMAT#) as tax_date, ")
            lSql.Append(" a.address2, ")
            lSql.Append(" a.paid_sum, ")
            lSql.Append(" a.paid_sum_fc, ")
            lSql.Append(" #DATE_TO_STRING#(a.update_date,#DATE_TO_STRING_FORMAT#) as update_date, ")
            lSql.Append(" #DATE_TO_STRING#(a.closing_date,#DATE_TO_STRING_FORMAT#) as closing_date , ")
            lSql.Append(" #DATE_TO_STRING#(a.vat_date,#DATE_TO_STRING_FORMAT#) as vat_date, ")
            lSql.Append(" #DATE_TO_STRING#(a.cancel_date,#DATE_TO_STRING_FORMAT#) as cancel_date, ")
            lSql.Append(" a.doc_status, ")
            lSql.Append(" a.sync, ")
            lSql.Append(" a.esfa_status, ")
            lSql.Append(" a.error_code, ")
            lSql.Append(" a.error_description, ")
            lSql.Append(" a.vm_reference, ")
            lSql.Append(" a.route_id, ")
            lSql.Append(" a.doc_entry_hh,	 ")
            lSql.Append(" a.target_doc_num,	 ")
            lSql.Append(" a.target_series,	 ")
            lSql.Append(" a.payment_method_id,	 ")
            lSql.Append(" a.nit	 ")
            lSql.Append(" FROM t_invoice a,")
            lSql.Append(" t_user b")
            ' The appSettings values are pasted in as the IN lists, so each must be a ready SQL
            ' list: "'0','2'" gives esfa_status in ('0','2').
            lSql.Append(" WHERE a.esfa_status in (" & System.Configuration.ConfigurationManager.AppSettings("PendingInvoices") & ")")
            lSql.Append(" AND a.object_type in (" & System.Configuration.ConfigurationManager.AppSettings("InvObjType") & ")")
            lSql.Append(" AND a.slp_code = b.user_id order by a.SERIES, a.doc_num")
            MyLog.Log("GetPendingInvoices|" & lSql.ToString)
            lDs.Tables.Add(DBManager.GetDatatable(lSql.ToString, False, "t_invoice", -1))
        Catch ex As Exception
            ' Unlike the other queries, a failure here is not logged; the caller gets Nothing.
            lDs = Nothing
        End Try
        Return lDs

    End Function

#End Region

End Class
