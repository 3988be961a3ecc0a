' Creates SAP Business One documents through the DI API connection held in `_erpConn`, taking the
' header from a DataRow and the lines from a DataTable, and returns a status string.
' `SendSalesOrder` either hands off to `SendPureSalesOrder`, which adds a sales order, or adds a
' draft whose object code is a stock transfer. `SendInvoiceCredit` adds an invoice or a credit
' note and fills its header from the FEL document and resolution lookups. The three methods share
' the class fields `_startTime`, `_elapsedTime`, `_lRetCode`, `_lErrCode` and `_sErrMsg`, so calls
' on one instance must not overlap. Results begin with "[0]" for success or "[1]" for failure,
' followed by "|" and then either the new object key or the error text.
Imports System.Globalization
Imports SAPbobsCOM
Imports System.Configuration

Partial Public Class Sapb1
    Inherits cBase.BaseImplementation


#Region "Attributes"

#End Region

#Region "Sales Process"

    ''' <summary>
    ''' Adds a real sales order (oOrders), not a draft, and returns "[0] Orden enviada |key" on
    ''' success or "[1] ..." on failure; when `_erpConn` is not connected nothing is sent and an
    ''' empty string comes back.
    ''' </summary>
    Function SendPureSalesOrder(theSo As DataRow, theSoDetail As DataTable) As String
        Dim returnValue As String = ""
        _startTime = Now
        Try

            If _erpConn.Connected Then

                Dim oDraft As Documents = DirectCast(_erpConn.GetBusinessObject(BoObjectTypes.oOrders), Documents)

#Region "snippet"

                oDraft.DocType = BoDocumentTypes.dDocument_Items
                ' Only the exact value "Y" marks the order handwritten; every other value,
                ' including "N" or a blank, gives tNO.
                If theSo("hand_written") = "Y" Then
                    oDraft.HandWritten = BoYesNoEnum.tYES
                Else
                    oDraft.HandWritten = BoYesNoEnum.tNO
                End If

#End Region

                oDraft.DocDate = CType(theSo("doc_date"), Date)
                oDraft.DocDueDate = CType(theSo("doc_due_date"), Date)
                oDraft.TaxDate = CType(theSo("doc_date"), Date)
                ' Leaves the series as an empty string, so any numbering follows whatever SAP does
                ' with that value.
                oDraft.SeriesString = ""
                ' The customer reference joins series and number with a hyphen, so series "A" and
                ' number 15 become "A-15".
                oDraft.NumAtCard = theSo("series") & "-" & theSo("doc_num")

                ' `doc_num` is written as text, while `series` goes into its user field as the raw
                ' column value.
                oDraft.UserFields.Fields.Item("U_codigoESFA").Value = theSo("doc_num").ToString
                oDraft.UserFields.Fields.Item("U_serieESFA").Value = theSo("series")

                oDraft.Comments = theSo("comments") & ", serie: " & theSo("series") & ", numero: " & theSo("doc_num") & ", doc eSFA: " & theSo("doc_entry")

                oDraft.CardCode = CType(theSo("card_code"), String)
                oDraft.SalesPersonCode = CType(theSo("slp_code"), Integer)

                ' With no detail rows, no line fields are set, yet `Add` is still called below, so
                ' SAP decides whether an order without lines is accepted.
                If theSoDetail.Rows.Count > 0 Then
                    ' Only "N" copies the detail lines. Any other value of `canceled` replaces
                    ' them all with a single placeholder line.
                    If theSo("canceled") = "N" Then
                        For i As Integer = 0 To theSoDetail.Rows.Count - 1

                            ' A new document already holds one empty line, so row 0 fills it and
                            ' `Lines.Add` is called only from row 1 on; row i therefore lands on
                            ' line i.
                            If i > 0 Then
                                oDraft.Lines.Add()
                            End If

                            oDraft.Lines.ItemCode = CType(theSoDetail.Rows(i)("item_code"), String)
                            oDraft.Lines.Quantity = CType(theSoDetail.Rows(i)("quantity"), Double)
                            ' The row price is set as the price after VAT, and every line uses the
                            ' tax code from the `erpTaxCode` app setting.
                            oDraft.Lines.PriceAfterVAT = CType(theSoDetail.Rows(i)("price"), Double)
                            oDraft.Lines.TaxCode = ConfigurationManager.AppSettings("erpTaxCode")
                            oDraft.Lines.TaxLiable = BoYesNoEnum.tYES
                            oDraft.Lines.WTLiable = BoYesNoEnum.tYES
                            oDraft.Lines.WarehouseCode = CType(theSoDetail.Rows(i)("whs_code"), String)

                        Next

                    Else
                        ' For a cancelled order the line uses the `CanceledItem` setting, quantity
                        ' 1 and price 0, and borrows the warehouse of the first detail row.
                        cls_helper.MyLog.Log("Esta orden esta ANULADA")
                        oDraft.Lines.ItemCode = ConfigurationManager.AppSettings("CanceledItem")

                        oDraft.Lines.Quantity = 1
                        oDraft.Lines.PriceAfterVAT = 0
                        oDraft.Lines.TaxCode = ConfigurationManager.AppSettings("erpTaxCode")
                        oDraft.Lines.TaxLiable = BoYesNoEnum.tYES
                        oDraft.Lines.WTLiable = BoYesNoEnum.tYES
                        oDraft.Lines.WarehouseCode = CType(theSoDetail.Rows(0)("whs_code"), String)
                    End If

                End If

                ' `Add` returns 0 on success. On any other code, `GetLastError` fills `_lErrCode`
                ' and `_sErrMsg`, and the message goes after "[1] Error |".
                _lRetCode = oDraft.Add()


                If _lRetCode <> 0 Then
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)
                    returnValue = "[1] Error |" & _sErrMsg
                Else
                    Dim orderId As String = ""
                    ' `GetNewObjectCode` gives the key of the object just added, which is appended
                    ' to the success string.
                    _erpConn.GetNewObjectCode(orderId)

                    returnValue = "[0] Orden enviada |" & orderId
                End If
                cls_helper.MyLog.Log(returnValue)
            End If
        Catch ex As Exception
            ' Any exception, including a failed cast of a DataRow column, ends up here and becomes
            ' "[1]" plus the exception message.
            cls_helper.MyLog.LogError(ex, "sendSalesOrder")
            returnValue = "[1] " & ex.Message
        Finally

        End Try

        ' This runs after both success and failure, reporting the time since `_startTime` in
        ' seconds to the UI and to the log.
        _elapsedTime = Now.Subtract(_startTime)
        WriteToUi(returnValue & " elapsed time: " & _elapsedTime.TotalSeconds.ToString() & " sec")
        cls_helper.MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString())

        Return returnValue

    End Function

    ''' <summary>
    ''' Sends an order to SAP. When the `SendPureSalesOrder` app setting is exactly "1", the call is
    ''' passed straight on; otherwise the code below adds a draft that uses different column names
    ''' (fecha, esfa_series, route_id, sede, part_id, req_qty).
    ''' </summary>
    Public Overrides Function SendSalesOrder(theSo As DataRow, theSoDetail As DataTable) As String

        If ConfigurationManager.AppSettings("SendPureSalesOrder") = "1" Then
            Return SendPureSalesOrder(theSo, theSoDetail)
        End If

        Dim returnValue As String = ""
        _startTime = Now
        Try

            If _erpConn.Connected Then

                ' The draft's object code is set to stock transfer, so the order lands in SAP as a
                ' draft transfer. Its business partner comes from the `CustomerForTransfers`
                ' setting, not from the order row.
                Dim oDraft As Documents = DirectCast(_erpConn.GetBusinessObject(BoObjectTypes.oDrafts), Documents)

#Region "snippet"

                oDraft.DocType = BoDocumentTypes.dDocument_Items
                oDraft.DocObjectCode = BoObjectTypes.oStockTransfer
                oDraft.CardCode = ConfigurationManager.AppSettings("CustomerForTransfers")

                oDraft.DocDate = CType(theSo("fecha"), Date)

                oDraft.UserFields.Fields.Item("U_serieESFA").Value = theSo("esfa_series")
                oDraft.UserFields.Fields.Item("U_codigoESFA").Value = theSo("esfa_doc_num").ToString
                oDraft.UserFields.Fields.Item("U_TipoPoliza").Value = "3"

                ' The origin warehouse user field is looked up by `GetSapWhs` from the route and
                ' the company id. The order's own customer appears only in Comments, as code and
                ' name.
                oDraft.UserFields.Fields.Item("U_bodegaorigenESFA").Value = GetSapWhs(CStr(theSo("route_id")), CStr(theSo("system_company_id")))
                oDraft.UserFields.Fields.Item("U_rutaESFA").Value = theSo("route_id")
                oDraft.UserFields.Fields.Item("U_fechadespachoESFA").Value = theSo("doc_due_date")

                oDraft.Comments = theSo("card_code") & " " & theSo("card_name")

#End Region

                If theSoDetail.Rows.Count > 0 Then


                    For i As Integer = 0 To theSoDetail.Rows.Count - 1

                        ' The same first-line rule as in `SendPureSalesOrder` applies: row i fills
                        ' line i, and only later rows call `Lines.Add`.
                        If i > 0 Then
                            oDraft.Lines.Add()
                        End If

                        ' Each line takes its warehouse from the row's "sede" column, so lines of
                        ' one draft may use different warehouses.
                        oDraft.Lines.WarehouseCode = CType(theSoDetail.Rows(i)("sede"), String)
                        oDraft.Lines.ItemCode = CType(theSoDetail.Rows(i)("part_id"), String)
                        oDraft.Lines.Quantity = CType(theSoDetail.Rows(i)("req_qty"), Double)

                    Next
                End If

                ' Success returns the same "Orden enviada" text as a real order, with the draft
                ' key appended.
                _lRetCode = oDraft.Add()


                If _lRetCode <> 0 Then
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)
                    returnValue = "[1] Error |" & _sErrMsg
                Else
                    Dim orderId As String = ""
                    _erpConn.GetNewObjectCode(orderId)

                    returnValue = "[0] Orden enviada |" & orderId
                End If

            End If

        Catch ex As Exception
            ' Unlike the other two methods, this Catch does not call `LogError`; the exception
            ' text reaches only the returned string and the UI.
            returnValue = "[1] " & ex.Message
        Finally

        End Try

        _elapsedTime = Now.Subtract(_startTime)
        WriteToUi(returnValue & " elapsed time: " & _elapsedTime.TotalSeconds.ToString() & " sec")
        cls_helper.MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString())

        Return returnValue

    End Function

    ''' <summary>
    ''' Adds an A/R invoice, or a credit note when `object_type` is 14. It returns "[0] Factura
    ''' Credito enviada |key" for an invoice, "[1] ..." on failure, and leaves the result empty when
    ''' a credit note is added successfully.
    ''' </summary>
    Public Function SendInvoiceCredit(theInvoice As DataRow, theInvoiceDetail As DataTable) As String
        Dim returnValue As String = ""
        _startTime = Now
        Try

            If _erpConn.Connected Then

                Dim centroCustoModalidad = ""
                ' the only difference between invoice and credit seem to be if we do a reverse psotting. 
                Dim vInvoice As Documents
                ' The value 14 picks the credit notes object here and again at the credit-note
                ' fields and the result string below, so all three checks must stay in step.
                If theInvoice("object_type") = 14 Then
                    vInvoice = DirectCast(_erpConn.GetBusinessObject(BoObjectTypes.oCreditNotes), Documents)
                Else
                    vInvoice = DirectCast(_erpConn.GetBusinessObject(BoObjectTypes.oInvoices), Documents)
                End If

                vInvoice.DocType = BoDocumentTypes.dDocument_Items
                If theInvoice("hand_written") = "Y" Then
                    vInvoice.HandWritten = BoYesNoEnum.tYES
                Else
                    vInvoice.HandWritten = BoYesNoEnum.tNO
                End If


                ' The customer's payment group is turned into text and parsed as an Integer; a
                ' non-numeric value throws, and the outer Catch turns that into "[1]".
                Dim paymentGroupCodeTemp As Integer = Integer.Parse(GetCustomerPaymentGroupCode(CStr(theInvoice("CARD_CODE"))).ToString())
                vInvoice.PaymentGroupCode = paymentGroupCodeTemp

                cls_helper.MyLog.Log("vInvoice.PaymentGroupCode :" & vInvoice.PaymentGroupCode)

                cls_helper.MyLog.Log("Convirtiendo a fecha doc_date :" & theInvoice("doc_date").ToString())
                ' Dates must be exactly day/month/four-digit year with slashes, whatever the
                ' machine culture is. Any other shape throws a FormatException, which ends as a
                ' "[1]" result.
                vInvoice.DocDate = DateTime.ParseExact(theInvoice("doc_date").ToString(),
                                                       "dd/MM/yyyy",
                                                        CultureInfo.InvariantCulture,
                                                        DateTimeStyles.None)


                cls_helper.MyLog.Log("Convirtiendo a fecha doc_due_date :" & theInvoice("doc_due_date").ToString())
                vInvoice.DocDueDate = DateTime.ParseExact(theInvoice("doc_due_date").ToString(),
                                                         "dd/MM/yyyy",
                                                          CultureInfo.InvariantCulture,
                                                          DateTimeStyles.None)

                ' Pushes the parsed due date out by a fixed number of days per payment group. For
                ' example, group 4 adds 30 days and group 21 adds 1080. Groups not listed, such as
                ' 1, keep the parsed date, and group 24 also keeps it because it adds 0.
                Select Case paymentGroupCodeTemp
                    Case 24
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(0)
                    Case 21
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(1080)
                    Case 8
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(120)
                    Case 3
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(15)
                    Case 9
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(150)
                    Case 10
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(180)
                    Case 11
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(210)
                    Case 12
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(240)
                    Case 13
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(270)
                    Case 4
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(30)
                    Case 14
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(300)
                    Case 15
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(330)
                    Case 16
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(360)
                    Case 5
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(45)
                    Case 6
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(60)
                    Case 20
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(720)
                    Case 22
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(75)
                    Case 2
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(8)
                    Case 7
                        vInvoice.DocDueDate = vInvoice.DocDueDate.AddDays(90)
                End Select

                cls_helper.MyLog.Log("vInvoice.DocDueDate :" & vInvoice.DocDueDate)

                ' The tax date is parsed again from `doc_date`, so it always equals `DocDate`.
                vInvoice.TaxDate = DateTime.ParseExact(theInvoice("doc_date").ToString(),
                                                        "dd/MM/yyyy",
                                                        CultureInfo.InvariantCulture,
                                                        DateTimeStyles.None)

                cls_helper.MyLog.Log("vInvoice.TaxDate :" & vInvoice.TaxDate)

                vInvoice.UserFields.Fields.Item("U_SNNit").Value = theInvoice("NIT")

                vInvoice.UserFields.Fields.Item("U_SNNombre").Value = theInvoice("CARD_NAME")

                'Valores probablemente en desuso
                vInvoice.UserFields.Fields.Item("U_DoctoGenServ").Value = "N"
                cls_helper.MyLog.Log("SendInvoiceCredit U_Garantia")
                cls_helper.MyLog.Log(theInvoice("payment_method_id").ToString())
                ' The payment method id is stored as text in the `U_Garantia` user field.
                vInvoice.UserFields.Fields.Item("U_Garantia").Value = theInvoice("payment_method_id").ToString()

                ' PREIMPRESO SERIE
#Region "FEL"
                'Get the FEL document associated with this invoice
                Dim oFELDOC As DataSet = GetFelDocumentInvoice(theInvoice("doc_num").ToString(), CStr(theInvoice("series")))

                ' These returns leave the method before `Add` and before the timing report at the
                ' end, so nothing is sent to SAP, nothing is written to the UI, and the caller
                ' gets only the "[1]" message.
                If oFELDOC.Tables("T_FEL").Rows.Count > 0 Then
                    Try
                        ' If reading or setting `FEL_PREIMPRESO` throws (for example a missing
                        ' column or a null value), the message depends on the invoice's `CANCELED`
                        ' flag: "Y" reports it as cancelled, anything else as not yet signed in
                        ' FEL.
                        vInvoice.UserFields.Fields.Item("U_DoctoNo").Value = oFELDOC.Tables("T_FEL").Rows(0).Item("FEL_PREIMPRESO")

                    Catch ex As Exception
                        If theInvoice("CANCELED") = "Y" Then
                            Return "[1] Esta factura fue anulada"
                        Else
                            Return "[1] Esta factura no ha sido firmada en FEL"
                        End If
                    End Try
                Else
                    Return "[1] Esta factura no tiene creada su documento FEL"
                End If

                'Get the resolution data associated with this invoice
                Dim oFELRES As DataSet = GetFelResolutionData(CStr(oFELDOC.Tables("T_FEL").Rows(0).Item("SERIES")))
                ' When the resolution lookup returns no rows, every FEL field below and
                ' `NumAtCard` stay unset, yet the document is still added.
                If oFELRES.Tables("FE_RES").Rows.Count > 0 Then
                    vInvoice.UserFields.Fields.Item("U_FE_Establecimiento").Value = oFELRES.Tables("FE_RES").Rows(0).Item("U_CodigoEst")
                    vInvoice.UserFields.Fields.Item("U_FE_Status").Value = "02"
                    ' ADENDA1 holds escaped XML. &lt; and &gt; are turned back into angle brackets
                    ' before storing.
                    vInvoice.UserFields.Fields.Item("U_FE_Mensaje").Value = "Documento creado exitosamente | Respuesta XML Guatefacturas = " & oFELDOC.Tables("T_FEL").Rows(0).Item("ADENDA1").ToString.Replace("&lt;", "<").Replace("&gt;", ">")
                    vInvoice.UserFields.Fields.Item("U_Direccion").Value = oFELDOC.Tables("T_FEL").Rows(0).Item("ADDRESS")
                    vInvoice.UserFields.Fields.Item("U_Nombre").Value = oFELDOC.Tables("T_FEL").Rows(0).Item("CARD_NAME")
                    vInvoice.UserFields.Fields.Item("U_FE_IDGFace").Value = oFELDOC.Tables("T_FEL").Rows(0).Item("FEL_AUT")
                    vInvoice.UserFields.Fields.Item("U_DoctoSerie").Value = oFELDOC.Tables("T_FEL").Rows(0).Item("FEL_SERIE")
                    vInvoice.UserFields.Fields.Item("U_DoctoFiscal").Value = "S"
                    vInvoice.UserFields.Fields.Item("U_FE_Res").Value = oFELRES.Tables("FE_RES").Rows(0).Item("Code")
                    'Numero de Referencia 
                    vInvoice.NumAtCard = oFELDOC.Tables("T_FEL").Rows(0).Item("FEL_SERIE") & "-" & oFELDOC.Tables("T_FEL").Rows(0).Item("FEL_PREIMPRESO")
                End If

#End Region

#Region "Metadata que no uso"

                vInvoice.UserFields.Fields.Item("U_DoctoNoAdmin").Value = theInvoice("doc_num").ToString
                vInvoice.UserFields.Fields.Item("U_DoctoSerieAdmin").Value = theInvoice("series").ToString

                cls_helper.MyLog.Log("vInvoice.NumAtCard: " & vInvoice.NumAtCard)


                cls_helper.MyLog.Log("Comentarios")
                vInvoice.Comments = theInvoice("comments") & ", serie: " & theInvoice("series") & ", numero: " & theInvoice("doc_num") & ", doc eSFA: " & theInvoice("doc_entry")

#End Region

                vInvoice.CardCode = CType(theInvoice("card_code"), String)
                vInvoice.SalesPersonCode = CType(theInvoice("slp_code"), Integer)

                ' Credit notes also get the cancellation reason fields. Both `U_DoctoRefNo` and
                ' `U_FE_MP_DocVin` get the number that `GetDocNum` returns for `VM_REFERENCE`,
                ' which calls it twice.
                If theInvoice("object_type") = 14 Then
                    vInvoice.DocObjectCode = BoObjectTypes.oCreditNotes
                    vInvoice.UserFields.Fields.Item("U_Reversion").Value = "ANULACION"
                    vInvoice.UserFields.Fields.Item("U_Motivo").Value = "10"


                    vInvoice.UserFields.Fields.Item("U_DoctoRefNo").Value = GetDocNum(CStr(theInvoice("VM_REFERENCE")))
                    vInvoice.UserFields.Fields.Item("U_DoctoRef").Value = "00003"
                    vInvoice.UserFields.Fields.Item("U_FE_MP_Concepto").Value = "02"
                    vInvoice.UserFields.Fields.Item("U_FE_MP_DocVin").Value = GetDocNum(CStr(theInvoice("VM_REFERENCE")))
                End If

                If theInvoiceDetail.Rows.Count > 0 Then


                    ' Lines follow the same rule: the first row fills the document's existing line
                    ' and `Lines.Add` is called only for later rows.
                    For i As Integer = 0 To theInvoiceDetail.Rows.Count - 1

                        If i > 0 Then
                            vInvoice.Lines.Add()
                        End If

                        vInvoice.Lines.ItemCode = CType(theInvoiceDetail.Rows(i)("ITEM_CODE"), String)
                        cls_helper.MyLog.Log("vInvoice.Lines.ItemCode: " & vInvoice.Lines.ItemCode)
                        vInvoice.Lines.WarehouseCode = CType(theInvoiceDetail.Rows(i)("WHS_CODE"), String)
                        cls_helper.MyLog.Log("vInvoice.Lines.WarehouseCode: " & vInvoice.Lines.WarehouseCode)
                        vInvoice.Lines.Quantity = CType(theInvoiceDetail.Rows(i)("quantity"), Double)
                        cls_helper.MyLog.Log("vInvoice.Lines.Quantity: " & vInvoice.Lines.Quantity)
                        ' The line's COGS costing code is looked up per item through
                        ' `GetItemCostAccountCode`.
                        vInvoice.Lines.COGSCostingCode = GetItemCostAccountCode(CStr(theInvoiceDetail.Rows(i)("item_code")))
                        cls_helper.MyLog.Log(" vInvoice.Lines.COGSCostingCode: " & vInvoice.Lines.COGSCostingCode)

                        ' The `BASE_QTY` column is used as the gross line price. `UnitPrice` is
                        ' read back afterwards, once the SDK has applied that price.
                        vInvoice.Lines.PriceAfterVAT = CType(theInvoiceDetail.Rows(i)("BASE_QTY"), Double)
                        cls_helper.MyLog.Log("vInvoice.Lines.PriceAfterVAT: " & vInvoice.Lines.PriceAfterVAT)
                        ' `BASE_QTY` divided by 1.12 is taken as the target net price. The
                        ' discount is then set so that `UnitPrice` comes down to that value. For
                        ' example, `BASE_QTY` 112 gives 100, and with `UnitPrice` 125 the discount
                        ' is 100 - 100*100/125 = 20 percent.
                        Dim pricesinIVA = theInvoiceDetail.Rows(i)("BASE_QTY") / 1.12
                        cls_helper.MyLog.Log("precio original: " & pricesinIVA)
                        ' This guard avoids dividing by zero. When `UnitPrice` is 0, the discount
                        ' keeps the SDK default.
                        If vInvoice.Lines.UnitPrice <> 0 Then
                            vInvoice.Lines.DiscountPercent = (100 - ((pricesinIVA * 100.0R) / (vInvoice.Lines.UnitPrice)))
                        End If

                        cls_helper.MyLog.Log("Calculo de DiscountPercent: 100 -" & pricesinIVA & "* 100.0R / " & vInvoice.Lines.UnitPrice)
                        cls_helper.MyLog.Log("vInvoice.Lines.UnitPrice: " & vInvoice.Lines.UnitPrice)
                        cls_helper.MyLog.Log("vInvoice.Lines.DiscountPercent: " & vInvoice.Lines.DiscountPercent)

                        vInvoice.Lines.UserFields.Fields.Item("U_Tipo").Value = "B"
                        vInvoice.Lines.TaxCode = ConfigurationManager.AppSettings("erpTaxCode")
                        vInvoice.Lines.WTLiable = BoYesNoEnum.tYES

                        cls_helper.MyLog.Log("vInvoice.Lines.UserFields.Fields.Item(U_PrecioBaseEsfa).Value: " & Math.Round(theInvoiceDetail.Rows(i)("PRICE"), 6, MidpointRounding.AwayFromZero))
                        ' `PRICE` is parsed from its text form and rounded to six decimals, with
                        ' midpoints going away from zero instead of to the even digit.
                        vInvoice.Lines.UserFields.Fields.Item("U_PrecioBaseEsfa").Value = Math.Round(Double.Parse(theInvoiceDetail.Rows(i)("PRICE").ToString()), 6, MidpointRounding.AwayFromZero)

                        If centroCustoModalidad <> "" Then
                            vInvoice.Lines.ProjectCode = centroCustoModalidad
                        End If

                    Next
                End If

                ' A nonzero return code means SAP rejected the document, and its message comes
                ' from `GetLastError` into `_sErrMsg`.
                _lRetCode = vInvoice.Add()


                If _lRetCode <> 0 Then
                    _erpConn.GetLastError(_lErrCode, _sErrMsg)
                    returnValue = "[1] Error |" & _sErrMsg
                Else
                    Dim orderId As String = ""
                    _erpConn.GetNewObjectCode(orderId)
                    ' Only invoices set a success text. A credit note that was added successfully
                    ' leaves `returnValue` empty, so the log line below and the UI message show
                    ' only the elapsed time.
                    If theInvoice("object_type") <> 14 Then
                        returnValue = "[0] Factura Credito enviada |" & orderId
                    End If


                End If

                cls_helper.MyLog.Log(returnValue)

            End If

        Catch ex As Exception

            cls_helper.MyLog.LogError(ex, "sendInvoiceCredit")
            returnValue = "[1] " & ex.Message

        Finally

        End Try

        ' This is reached after success, after failure or after an exception, but not after the
        ' FEL early returns above.
        _elapsedTime = Now.Subtract(_startTime)
        WriteToUi(returnValue & " elapsed time: " & _elapsedTime.TotalSeconds.ToString() & " sec")
        cls_helper.MyLog.Log(" elapsed time: " & _elapsedTime.TotalSeconds.ToString())

        Return returnValue

    End Function

#End Region

End Class
