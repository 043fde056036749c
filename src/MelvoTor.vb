' Builds a printable stock transfer-out document for one transfer, returned as an RMelvoTor
' report. CreatePrint reads the identifying values set through the properties and makes several
' database calls: header XML, detail XML, two store-detail lookups, option values and a tax
' break-up. From these it fills the report's text cells, binds the product lines to a DataSet, and
' adds one table row for each break-up row after the first. Any failure is rethrown as an
' ApplicationException whose message starts with "TO Print-". The connection is closed whether the
' call succeeds or fails.
Imports Fennoren.Shopaid.Interfaces
Imports System.Xml
Imports System.Drawing
''' <summary>
''' Builds the stock transfer-out print as an RMelvoTor report. Set the properties before calling
''' CreatePrint. The store codes, date, series and number identify the transfer, and Type selects
''' the copy title.
''' </summary>
Public Class MelvoTor : Implements ITOPrint
    ''' <summary>
    ''' Shared connection, opened at the start of each CreatePrint call and closed in its Finally
    ''' block. Because it is an instance field, two CreatePrint calls running at the same time on
    ''' one instance would use the same connection.
    ''' </summary>
    Private Con As System.Data.Common.DbConnection
    Private Cmd As System.Data.Common.DbCommand
    Private Print_FilePath As String
    Private Print_ImagePath, Print_Type As String
    Private Print_Mode As Integer
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_ToStoreCode As Integer
    ''' <summary>
    ''' Expects StoreCode, ToStoreCode, TransactionDate, TransactionSeries, TransactionNumber,
    ''' TerminalNumber and Type to be set first. Type is lower-cased further down, so leaving it
    ''' Nothing makes the call fail. The return type is Object, but the value returned is the filled
    ''' RMelvoTor instance.
    ''' </summary>
    Function CreatePrint() As Object Implements ITOPrint.CreatePrint
        Dim TaxCalType As String = "1"
        Dim ClientName As String = ""
        Try
            ' The connection is opened here and stays open for every helper call below that is
            ' passed Con.
            Con = Web.Help.Helper.GetConnection
            Con.Open()

            'Parameters
            Dim Print_TransactionFullNumber As String
            Dim Print_TransactionFullDate As String
            Dim Print_Greetings As String
            Dim ToStscode As String
            Dim FromStoreCode As String
            Dim TONumber As String
            Dim TransSeries As String
            Dim ToStCode As String
            Dim TerminalNo As Integer

            'Get Parameters
            Print_TransactionFullDate = Print_TransactionDate
            ' These assignments rely on VB implicit conversion, so numbers and dates become their
            ' string forms here.
            Print_TransactionFullNumber = Print_TransactionNumber
            TransSeries = Print_TransactionSeries
            ToStCode = Print_ToStoreCode
            FromStoreCode = Print_StoreCode
            TerminalNo = Print_TerminalNumber
            Dim PrintType As String = Print_Type
            ' The displayed transfer number is the series followed directly by the number, with no
            ' separator. For example, series "TO" and number 25 give "TO25".
            TONumber = TransSeries & Print_TransactionFullNumber
            ' ToStscode holds the source store code as text. It is later used to read the footer
            ' message and, converted back to an integer, an option value.
            ToStscode = FromStoreCode

            ' The source store's Precision feeds the format string that is used for every money
            ' value on the print.
            Dim fstore As New Shopaid.Data4Sql.Store("StoreCode=" & FromStoreCode, Con)
            Dim Precision As String = Web.Help.Helper.GetPrecision4FormatFnc(fstore.Precision)
            ' QtyPrecision is only passed on to the header and detail helpers. It is not applied
            ' to report cells here.
            Dim QtyPrecision As String = Web.Help.Helper.GetPrecision4XtraReportQty(Con, False, FromStoreCode, False, Nothing, False, Nothing)
            Dim columnprintconfig As Integer = Web.Help.Helper.GetOptionValue4ParamKey("GSTPrintConfigColumn", Print_StoreCode, Con, Nothing)
            ' Keys expected by the transfer-out helpers, built from the property values rather
            ' than the converted locals above.
            Dim [ParamArray] As New Hashtable
            [ParamArray].Add("ToDate", Print_TransactionDate)
            [ParamArray].Add("ToNumber", Print_TransactionNumber)
            [ParamArray].Add("ToStore", Print_ToStoreCode)
            [ParamArray].Add("FromStore", Print_StoreCode)
            [ParamArray].Add("ToSeries", Print_TransactionSeries)

            'Transfer Out Copy Header
            Dim strSIXML As String = Web.Util4TOPrint.ToPrintHelper.GetTransferOutCopyHeader4Print(Con, [ParamArray], Precision, QtyPrecision)

            ' A fresh Hashtable with the same five keys is built for the detail call instead of
            ' reusing the first one.
            [ParamArray] = New Hashtable
            [ParamArray].Add("ToDate", Print_TransactionDate)
            [ParamArray].Add("ToNumber", Print_TransactionNumber)
            [ParamArray].Add("ToStore", Print_ToStoreCode)
            [ParamArray].Add("FromStore", Print_StoreCode)
            [ParamArray].Add("ToSeries", Print_TransactionSeries)

            'Transfer Out Copy Detail
            Dim strSdetail As String = Web.Util4TOPrint.ToPrintHelper.GetTransferOutCopyDetail4Print(Con, [ParamArray], 0, Precision, QtyPrecision)

            ' The store details fetched here are for FromStoreCode. Their fields fill the
            ' To-prefixed variables, which later become CellToStore, lblToAddres1, lblToStore1,
            ' ClientName and BrandORsetupName.
            Dim sToStDetailxml As String = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", FromStoreCode)
            Dim ToStDetailxmlDoc As XmlDocument
            Dim ToStaddress2, ToStaddress3, ToStaddress1, ToStLandline, ToStname, ToSStoreBrandName, ToStGstin, ToStCity, ToStPincode, ToStoreBrandName, ToStCIN, ToStDlNo As String
            ' The procedure's text result is parsed only when it contains the StoreDetails tag.
            ' Any other result is treated as an error message and thrown with the procedure name
            ' appended.
            If sToStDetailxml.Contains("<StoreDetails>") Then
                ToStDetailxmlDoc = New XmlDocument
                ToStDetailxmlDoc.LoadXml(sToStDetailxml)
            Else
                Throw New ApplicationException(sToStDetailxml + "-ssp_GetStoreDetails4PrintOut")
            End If
            ' ToStNode is kept in a variable because its StoreBrandName is read again later to
            ' choose the client name.
            Dim ToStNode As XmlNode = ToStDetailxmlDoc.SelectSingleNode("//StoreDetails/Store")
            With ToStNode
                ' XmlAttributeCollection returns Nothing for a missing attribute, so each
                ' attribute read here must be present on the Store element or .Value throws.
                ToStaddress1 = .Attributes("Address1").Value
                ToStaddress2 = .Attributes("Address2").Value
                ToStaddress3 = .Attributes("Address3").Value
                ToStLandline = .Attributes("LandLine").Value
                ToSStoreBrandName = .Attributes("StoreBrandName").Value
                ToStname = .Attributes("StoreName").Value
                ToStGstin = .Attributes("GSTNumber").Value
                ToStCity = .Attributes("CityName").Value
                ToStPincode = .Attributes("Pincode").Value
                ToStoreBrandName = .Attributes("StoreBrandName").Value
                ToStCIN = .Attributes("CIN").Value
                ToStDlNo = .Attributes("DLNumber").Value
            End With

            ' Second lookup, this time for ToStCode. Its fields fill the frm-prefixed variables,
            ' which later become CellFromStore, lblFromAddress and lblFrmStore.
            Dim sfrmStDetailxml As String = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", ToStCode)
            Dim frmStDetailxmlDoc As XmlDocument
            Dim frmStaddress2, frmStaddress3, frmStaddress1, frmStname, frmStLandline, frmSStoreBrandName, frmStGstin, frmStatename, frmStCode, frmStCity, frmStPincode, frmStCIN, frmStDlNo As String
            If sfrmStDetailxml.Contains("<StoreDetails>") Then
                frmStDetailxmlDoc = New XmlDocument
                frmStDetailxmlDoc.LoadXml(sfrmStDetailxml)
            Else
                Throw New ApplicationException(sfrmStDetailxml + "-ssp_GetStoreDetails4PrintOut")
            End If
            With frmStDetailxmlDoc.SelectSingleNode("//StoreDetails/Store")
                frmStaddress1 = .Attributes("Address1").Value
                frmStaddress2 = .Attributes("Address2").Value
                frmStaddress3 = .Attributes("Address3").Value
                frmStname = .Attributes("StoreName").Value
                frmStLandline = .Attributes("LandLine").Value
                frmSStoreBrandName = .Attributes("StoreBrandName").Value
                frmStGstin = .Attributes("GSTNumber").Value
                frmStatename = .Attributes("StateName").Value
                frmStCode = .Attributes("GSTStateCode").Value
                frmStCity = .Attributes("CityName").Value
                frmStPincode = .Attributes("Pincode").Value
                frmStCIN = .Attributes("CIN").Value
                frmStDlNo = .Attributes("DLNumber").Value
            End With


            Dim TransInXmlDoc As XmlDocument
            ' The header XML must contain a TransferOutCopy element. Otherwise the text is thrown,
            ' naming the header procedure.
            If strSIXML.Contains("<TransferOutCopy>") Then
                TransInXmlDoc = New XmlDocument
                TransInXmlDoc.LoadXml(strSIXML)
            Else
                Throw New ApplicationException(strSIXML + " - ssp_TransferOutCopyHeaderXML4Print")
            End If

            ' Single TransferOut element whose attributes supply the GSTINs, tax type, totals,
            ' validity, date, state and remarks used below.
            Dim sIDNode As System.Xml.XmlNode = TransInXmlDoc.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")
            ' Footer greeting comes from the option keyed TOutFooterMsg for the source store code.
            Print_Greetings = Web.Help.Helper.GetOptionValue4ParamKey("TOutFooterMsg", ToStscode, Con, Nothing)


            ' Two outputs are built in parallel from each store: a multi-line block (xrFromStore,
            ' and xrstore below) and a shorter address-only text (toAddr, and toStore below).
            Dim xrTOCopy As New RMelvoTor
            Dim xrFromStore As New System.Text.StringBuilder
            Dim toAddr As New System.Text.StringBuilder
            Dim TaxType As Integer
            ' The brand line is added only when present. The store name is always written, even if
            ' blank.
            If Not (frmSStoreBrandName Is Nothing OrElse frmSStoreBrandName = "") Then
                xrFromStore.Append(frmSStoreBrandName)
                xrFromStore.Append(ControlChars.NewLine)

            End If
            xrFromStore.Append(frmStname)
            xrFromStore.Append(ControlChars.NewLine)

            ' Each non-blank address line goes into both outputs. In the address-only text it ends
            ' with a comma and is followed by a new line.
            If frmStaddress1 <> "" Then

                xrFromStore.Append(frmStaddress1)
                xrFromStore.Append(ControlChars.NewLine)
                toAddr.Append(frmStaddress1 & ",")
                toAddr.Append(ControlChars.NewLine)
            End If

            If frmStaddress2 <> "" Then

                xrFromStore.Append(frmStaddress2)
                xrFromStore.Append(ControlChars.NewLine)
                toAddr.Append(frmStaddress2 & ",")
                toAddr.Append(ControlChars.NewLine)
            End If

            If frmStaddress3 <> "" Then

                xrFromStore.Append(frmStaddress3)
                xrFromStore.Append(ControlChars.NewLine)
                toAddr.Append(frmStaddress3 & ",")
                toAddr.Append(ControlChars.NewLine)
            End If

            ' City and pincode are joined with a hyphen and end with a full stop. For example,
            ' "Town" and "123456" give "Town-123456.", while a city with no pincode gives "Town.".
            ' A pincode with no city is left out.
            If frmStCity <> "" And frmStPincode <> "" Then
                toAddr.Append(frmStCity & "-" & frmStPincode & ".")
                toAddr.Append(ControlChars.NewLine)
            ElseIf frmStCity <> "" Then
                toAddr.Append(frmStCity & ".")
                toAddr.Append(ControlChars.NewLine)
            End If

            ' Trim drops trailing blanks of the value; the fixed label in front keeps leading
            ' spaces from appearing.
            If frmStLandline <> "" Then
                xrFromStore.Append(Trim("Phone : " & frmStLandline))
                xrFromStore.AppendLine()
            End If
            If frmStDlNo <> "" Then
                xrFromStore.Append(Trim("DL No : " & frmStDlNo))
                xrFromStore.AppendLine()
            End If

            ' This GSTIN is read from the transfer header's GSTTINNumber, not from the
            ' store-detail lookup.
            If sIDNode.Attributes("GSTTINNumber").Value <> "" Then

                xrFromStore.Append(Trim("GSTIN  : " & sIDNode.Attributes("GSTTINNumber").Value))
                xrFromStore.AppendLine()
            End If


            If frmStCIN <> "" Then
                xrFromStore.Append(Trim("CIN   : " & frmStCIN))
                xrFromStore.AppendLine()
            End If
            ' CellFromStore receives the block built from the ToStCode lookup.
            xrTOCopy.CellFromStore.Text = xrFromStore.ToString


            ' Same layout as the block above, built from the FromStoreCode lookup, with the GSTIN
            ' taken from the header's StoreGSTIN attribute.
            Dim xrstore As New System.Text.StringBuilder
            Dim toStore As New System.Text.StringBuilder
            If Not (ToSStoreBrandName Is Nothing OrElse ToSStoreBrandName = "") Then
                xrstore.Append(ToSStoreBrandName)
                xrstore.Append(ControlChars.NewLine)

            End If
            xrstore.Append(ToStname)
            xrstore.Append(ControlChars.NewLine)

            If ToStaddress1 <> "" Then

                xrstore.Append(ToStaddress1)
                xrstore.Append(ControlChars.NewLine)
                toStore.Append(ToStaddress1 & ",")
                toStore.Append(ControlChars.NewLine)
            End If

            If ToStaddress2 <> "" Then

                xrstore.Append(ToStaddress2)
                xrstore.Append(ControlChars.NewLine)
                toStore.Append(ToStaddress2 & ",")
                toStore.Append(ControlChars.NewLine)
            End If

            If ToStaddress3 <> "" Then

                xrstore.Append(ToStaddress3)
                xrstore.Append(ControlChars.NewLine)
                toStore.Append(ToStaddress3 & ",")
                toStore.Append(ControlChars.NewLine)
            End If

            If ToStCity <> "" And ToStPincode <> "" Then
                toStore.Append(ToStCity & "-" & ToStPincode & ".")
                toStore.Append(ControlChars.NewLine)
            ElseIf ToStCity <> "" Then
                toStore.Append(ToStCity & ".")
                toStore.Append(ControlChars.NewLine)
            End If

            If ToStLandline <> "" Then
                xrstore.Append(Trim("Phone : " & ToStLandline))
                xrstore.AppendLine()
            End If
            If ToStDlNo <> "" Then
                xrstore.Append(Trim("DL No : " & ToStDlNo))
                xrstore.AppendLine()
            End If
            If sIDNode.Attributes("StoreGSTIN").Value <> "" Then
                xrstore.Append(Trim("GSTIN  : " & sIDNode.Attributes("StoreGSTIN").Value))
                xrstore.AppendLine()
            End If
            If ToStCIN <> "" Then
                xrstore.Append(Trim("CIN   : " & ToStCIN))
                xrstore.AppendLine()
            End If
            ' CellToStore receives the block built from the FromStoreCode lookup.
            xrTOCopy.CellToStore.Text = xrstore.ToString


            ' The attribute text is converted to an integer here. TaxType then drives the column
            ' headings, which cells are bound, and which column of the tax break-up is read.
            TaxType = sIDNode.Attributes("TaxType").Value
            ' Converts the header's TotalAmount to words for the amount-in-words label.
            xrTOCopy.lblAmtInWords.Text = Fennoren.Web.Help.Helper.AmountInWords(sIDNode.Attributes("TotalAmount").Value)

            Dim TransactionValidity As Integer = sIDNode.Attributes("TransactionValidity").Value  '1--Cancel'
            ' The title depends on Type and on the validity flag. A validity of 1 always gives the
            ' CANCELLED title. Otherwise, a Type containing "copy" in any case gives "Stock
            ' Transfer Out Copy", and any other Type gives "Stock Transfer Out " with a trailing
            ' space.
            If Print_Type.ToLower.Contains("copy") Then
                PrintType = IIf(TransactionValidity = 1, "Stock Transfer Out CANCELLED", "Stock Transfer Out Copy")
            Else
                PrintType = IIf(TransactionValidity = 1, "Stock Transfer Out CANCELLED", "Stock Transfer Out ")
            End If

            ClientName = ""
            ' The heading name is the brand name from the FromStoreCode lookup when it is
            ' non-blank. Otherwise it falls back to the setup client name.
            If ToStNode.Attributes("StoreBrandName").Value <> "" Then
                ClientName = ToStNode.Attributes("StoreBrandName").Value
            Else
                ClientName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If

            ' The heading has three parts, client name then title, each preceded by a new line,
            ' with a final new line at the end.
            xrTOCopy.cellHead.Text = ControlChars.NewLine & ClientName & ControlChars.NewLine & PrintType & ControlChars.NewLine



            ' Transfer date shown as the header's TransferOutDate text, not the TransactionDate
            ' property.
            xrTOCopy.lblTODate.Text = ": " & sIDNode.Attributes("TransferOutDate").Value
            xrTOCopy.lblTONo1.Text = ": " & TONumber
            xrTOCopy.lblFrmStore.Text = ": " & frmStname
            xrTOCopy.XrLabel121.Text = ": " & FromStoreCode
            xrTOCopy.lblFromScode.Text = ": " & ToStCode
            xrTOCopy.lblToStore1.Text = ": " & ToStname
            xrTOCopy.lblFromAddress.Text = toAddr.ToString
            xrTOCopy.lblToAddres1.Text = toStore.ToString
            ' The state line joins name and code with " & ", for example ": StateA & 29". A single
            ' non-blank value is shown alone. If both are blank, the label keeps its design-time
            ' text.
            Dim State As String = sIDNode.Attributes("StateName").Value
            Dim StateCode As String = sIDNode.Attributes("GSTStateCode").Value

            If State <> "" And StateCode <> "" Then
                xrTOCopy.lblToStatename1.Text = ": " & State & " & " & StateCode
            ElseIf State <> "" Then
                xrTOCopy.lblToStatename1.Text = ": " & State
            ElseIf StateCode <> "" Then
                xrTOCopy.lblToStatename1.Text = ": " & StateCode
            End If

            ' TaxType 1 and 2 both head these columns SGST, and 3 heads them UTGST. Any other
            ' value leaves the report's own heading text.
            If TaxType = 1 Then
                xrTOCopy.XrTableCell27.Text = "SGST"
                xrTOCopy.XrTableCell34.Text = "SGST"
            ElseIf TaxType = 2 Then
                xrTOCopy.XrTableCell27.Text = "SGST"
                xrTOCopy.XrTableCell34.Text = "SGST"
            ElseIf TaxType = 3 Then
                xrTOCopy.XrTableCell27.Text = "UTGST"
                xrTOCopy.XrTableCell34.Text = "UTGST"
            End If
            Dim sr As IO.StringReader
            ' The DataSet is named ProductDetail, and the report's DataMember and every binding
            ' path below use that same name.
            Dim dsProductDetail As New DataSet("ProductDetail")
            ' The detail XML is loaded only when it contains TransferOutDetails. Otherwise the
            ' text is thrown, naming the detail procedure.
            If strSdetail.Contains("<TransferOutDetails>") Then
                sr = New IO.StringReader(strSdetail)
                dsProductDetail.ReadXml(sr)
            Else
                Throw New ApplicationException(strSdetail + "-ssp_TransferOutCopyDetailXML4Print")
            End If


            xrTOCopy.DataSource = dsProductDetail
            xrTOCopy.DataMember = "ProductDetail"

            ' Running totals over every detail row, used for the footer total cells. Each column
            ' value is added through late-bound conversion, so a non-numeric value stops the
            ' print.
            Dim CGSTAmt As Double
            Dim IGSTAmt, TotTax As Double
            Dim SGSTAmt, CESSAmt As Double
            ' Each Quantity value is passed through CDbl, so a non-numeric quantity throws before
            ' any binding is done.
            For Each aDR As DataRow In dsProductDetail.Tables(0).Rows
                aDR("Quantity") = CDbl(aDR("Quantity"))
                CGSTAmt += aDR("CGSTAmount")
                SGSTAmt += aDR("SGSTAmount")
                IGSTAmt += aDR("CGSTAmount")
                CESSAmt += aDR("CESSAmount")
                TotTax += aDR("TaxAmount")
            Next

            ' Bindings use the "ProductDetail.Column" path form. This matches the DataSet name
            ' plus the column names produced by the detail XML.
            xrTOCopy.cellSNo.DataBindings.Add("Text", dsProductDetail, "ProductDetail.SNo")
            xrTOCopy.cellPName.DataBindings.Add("Text", dsProductDetail, "ProductDetail.ProductName")
            xrTOCopy.CellPrice.DataBindings.Add("Text", dsProductDetail, "ProductDetail.Price")
            xrTOCopy.cellGrossAmount.DataBindings.Add("Text", dsProductDetail, "ProductDetail.BaseValue")
            ' TaxType 2 fills the IGST rate and amount cells and the IGST total. TaxType 1 or 3
            ' fills the SGST and CGST cells and their totals. Any other value binds none of these
            ' six cells and leaves their totals unset.
            If TaxType = 2 Then
                xrTOCopy.cellIRate.DataBindings.Add("Text", dsProductDetail, "ProductDetail.CSTValue")
                xrTOCopy.cellIAmt.DataBindings.Add("Text", dsProductDetail, "ProductDetail.CGSTAmount")
                xrTOCopy.cellSvalue.DataBindings.Add("Text", dsProductDetail, "0")
                xrTOCopy.cellSAmt.DataBindings.Add("Text", dsProductDetail, "0")
                xrTOCopy.cellCvalue.DataBindings.Add("Text", dsProductDetail, "0")
                xrTOCopy.cellCAmt.DataBindings.Add("Text", dsProductDetail, "0")
                xrTOCopy.cellTotIGST.Text = Format(IGSTAmt, Precision)
            ElseIf TaxType = 1 Or TaxType = 3 Then
                xrTOCopy.cellSvalue.DataBindings.Add("Text", dsProductDetail, "ProductDetail.LSTValue")
                xrTOCopy.cellSAmt.DataBindings.Add("Text", dsProductDetail, "ProductDetail.SGSTAmount")
                xrTOCopy.cellCvalue.DataBindings.Add("Text", dsProductDetail, "ProductDetail.CSTValue")
                xrTOCopy.cellCAmt.DataBindings.Add("Text", dsProductDetail, "ProductDetail.CGSTAmount")
                xrTOCopy.cellIRate.DataBindings.Add("Text", dsProductDetail, "0")
                xrTOCopy.cellIAmt.DataBindings.Add("Text", dsProductDetail, "0")

                xrTOCopy.cellTotSGST.Text = Format(SGSTAmt, Precision)
                xrTOCopy.cellTotCGST.Text = Format(CGSTAmt, Precision)
            End If

            ' The cells below are bound for every tax type.
            xrTOCopy.cellQuantity.DataBindings.Add("Text", dsProductDetail, "ProductDetail.Quantity")

            xrTOCopy.cellCESSvalue.DataBindings.Add("Text", dsProductDetail, "ProductDetail.CESSValue")
            xrTOCopy.cellCESSAmt.DataBindings.Add("Text", dsProductDetail, "ProductDetail.CESSAmount")
            xrTOCopy.cellHSNCode.DataBindings.Add("Text", dsProductDetail, "ProductDetail.HSNCode")
            xrTOCopy.cellUnit.DataBindings.Add("Text", dsProductDetail, "ProductDetail.PurchaseUnit")
            xrTOCopy.cellExpiry.DataBindings.Add("Text", dsProductDetail, "ProductDetail.ExpDate1")
            xrTOCopy.cellBatch.DataBindings.Add("Text", dsProductDetail, "ProductDetail.BatchDescription")
            xrTOCopy.cellMRP.DataBindings.Add("Text", dsProductDetail, "ProductDetail.MRP")
            xrTOCopy.cellAmount.DataBindings.Add("Text", dsProductDetail, "ProductDetail.TransactionAmount")
            ' The report's Precision parameter receives the same format string used for the
            ' totals.
            xrTOCopy.Parameters("Precision").Value = Precision


            Dim CESSinINR As Boolean = Web.Help.Helper.GetOptionValue(1, 20, Convert.ToInt32(ToStscode), Con, Nothing)
            xrTOCopy.cellTotCESS.Text = Format(CESSAmt, Precision)
            ' The total amount is shown as the header's text, unformatted. Net quantity is shown
            ' as an absolute value, so a negative net quantity prints as positive.
            xrTOCopy.cellTotalAmount.Text = sIDNode.Attributes("TotalAmount").Value
            xrTOCopy.cellTotQty.Text = CStr(Math.Abs(CDbl(sIDNode.Attributes("NetQuantity").Value)))

            ' Key set for the tax break-up procedure. It is keyed by the source store and terminal
            ' rather than by destination store, with a transaction type id of 11.
            Dim ParamList As New Hashtable
            Dim TransTypeId As Integer = 11
            ParamList.Add("TransDate", Print_TransactionDate)
            ParamList.Add("TransSeries", Print_TransactionSeries)
            ParamList.Add("TransNumber", Print_TransactionNumber)
            ParamList.Add("StoreCode", Print_StoreCode)
            ParamList.Add("TerminalNumber", Print_TerminalNumber)
            ParamList.Add("TransID", TransTypeId)
            Dim ds As New DataSet
            ' GetTaxBreakUpResult is expected to fill ds with at least one table, since Tables(0)
            ' is read right after.
            Web.Help.Helper.GetTaxBreakUpResult(Con, ParamList, "SSP_GetTaxBreakUp4Transaction", True, Nothing, ds, Nothing, Nothing)
            Dim FName As String = "Tahoma"
            Dim FSize As Integer = 9
            ' The font is applied to every row and cell added for the second and later break-up
            ' rows.
            Dim frmFont As New Drawing.Font(FName, FSize, System.Drawing.FontStyle.Regular)
            Dim TotalCGST As Double = 0.0
            Dim TotalIGST As Double = 0.0
            Dim TransType As String = ""
            Dim Tax As String = ""
            ' TransType is both the heading text and the column name read from each break-up row.
            ' TaxType 0, 1 and 2 read the SGST column and 3 reads UTGST. With any other TaxType,
            ' TransType stays empty and adr(TransType) fails once there is a row.
            If (TaxType = 1 Or TaxType = 0) Then
                xrTOCopy.XrTableCell34.Text = "SGST"
                TransType = "SGST"
            ElseIf TaxType = 2 Then
                xrTOCopy.XrTableCell34.Text = "SGST"
                TransType = "SGST"
            ElseIf TaxType = 3 Then
                xrTOCopy.XrTableCell34.Text = "UTGST"
                TransType = "UTGST"
            End If

            ' The first break-up row fills the cells already laid out in the report. Every later
            ' row is added as a new table row.
            Dim dttaxtrans As DataTable = ds.Tables(0)
            ''adjust the point displayed in the print out.
            For rowIndex As Integer = 0 To dttaxtrans.Rows.Count - 1
                Dim adr As DataRow = dttaxtrans.Rows(rowIndex)
                If rowIndex = 0 Then
                    If adr("Description") <> "" Then
                        xrTOCopy.cellDesc.Text = CStr(adr("Description"))
                    Else
                        xrTOCopy.cellDesc.Text = ""
                    End If
                    ' Non-zero numbers are formatted with Precision. A zero or non-numeric value,
                    ' which Val reads as 0, puts the Precision text itself into the cell.
                    If Val(adr("Basevalue")) <> 0 Then
                        xrTOCopy.cellBaseValue.Text = Format(Val(adr("Basevalue")), Precision)
                    Else
                        xrTOCopy.cellBaseValue.Text = Precision
                    End If
                    If Val(adr("Cess")) <> 0 Then
                        xrTOCopy.cellCess.Text = Format(Val(adr("Cess")), Precision)
                    Else
                        xrTOCopy.cellCess.Text = Precision
                    End If
                    If Val(adr("TaxAmount")) <> 0 Then
                        xrTOCopy.cellTax.Text = Format(Val(adr("TaxAmount")), Precision)
                    Else
                        xrTOCopy.cellTax.Text = Precision
                    End If
                    If Val(adr(TransType)) <> 0 Then
                        xrTOCopy.cellSorUTgst.Text = Format(Val(adr(TransType)), Precision)
                    Else
                        xrTOCopy.cellSorUTgst.Text = Precision
                    End If
                    If Val(adr("CGST")) <> 0 Then
                        xrTOCopy.cellCGST1.Text = Format(Val(adr("CGST")), Precision)
                    Else
                        xrTOCopy.cellCGST1.Text = Precision
                    End If
                    If Val(adr("IGST")) <> 0 Then
                        xrTOCopy.celliGST1.Text = Format(Val(adr("IGST")), Precision)
                    Else
                        xrTOCopy.celliGST1.Text = Precision
                    End If
                Else

                    ' New rows copy the first row's column order: description, base value, SGST or
                    ' UTGST, CGST, IGST, cess, tax amount. Each is formatted with Precision
                    ' whether or not the value is zero.
                    Dim tableCell As DevExpress.XtraReports.UI.XRTableCell
                    Dim tableRow As New DevExpress.XtraReports.UI.XRTableRow
                    tableRow.Font = frmFont
                    ' Fixed height and widths keep the added rows in step with the designed
                    ' table's column layout.
                    tableRow.Height = 25
                    tableRow.Width = 517

                    ' Only the description cell gets a left border. Later cells draw right and
                    ' bottom borders, so adjacent cells share one line.
                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 96
                    tableCell.Text = Format(adr("Description"), "")
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableCell.BorderColor = Color.Black
                    tableCell.Font = frmFont

                    tableRow.Cells.Add(tableCell)

                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 87
                    tableCell.Font = frmFont
                    tableCell.BorderColor = Color.Black
                    tableCell.Text = Format(Val(adr("Basevalue")), Precision)
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableRow.Cells.Add(tableCell)

                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 83
                    tableCell.Font = frmFont
                    tableCell.BorderColor = Color.Black
                    tableCell.Text = Format(Val(adr(TransType)), Precision)
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tableRow.Cells.Add(tableCell)

                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 83
                    tableCell.Font = frmFont
                    tableCell.BorderColor = Color.Black
                    tableCell.Text = Format(Val(adr("CGST")), Precision)
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tableRow.Cells.Add(tableCell)

                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 83
                    tableCell.Font = frmFont
                    tableCell.BorderColor = Color.Black
                    tableCell.Text = Format(Val(adr("IGST")), Precision)
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tableRow.Cells.Add(tableCell)

                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 83
                    tableCell.Font = frmFont
                    tableCell.BorderColor = Color.Black
                    tableCell.Text = Format(Val(adr("Cess")), Precision)
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableRow.Cells.Add(tableCell)

                    tableCell = New DevExpress.XtraReports.UI.XRTableCell
                    tableCell.Width = 82
                    tableCell.Font = frmFont
                    tableCell.BorderColor = Color.Black
                    tableCell.Text = Format(Val(adr("TaxAmount")), Precision)
                    tableCell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                    tableCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tableRow.Cells.Add(tableCell)

                    ' Rows are appended in break-up order, after the designed first row.
                    xrTOCopy.TableTaxDetails.Rows.Add(tableRow)

                End If

            Next

            'BrandName/Setup Name
            If ToStoreBrandName <> "" Then
                ' With no brand name from the FromStoreCode lookup, this label repeats the heading
                ' text built for cellHead.
                xrTOCopy.BrandORsetupName.Text = ToStoreBrandName
            Else
                xrTOCopy.BrandORsetupName.Text = ControlChars.NewLine & ClientName & ControlChars.NewLine & PrintType & ControlChars.NewLine
            End If

            'Cell - Print TransactionType and Tran No & Print -Type
            xrTOCopy.cellHead.Text = ControlChars.NewLine & ClientName & ControlChars.NewLine & PrintType & ControlChars.NewLine

            ' Fixed caption for the signature area.
            xrTOCopy.lblSign.Text = "Signature & Seal"

            'Remarks:
            If sIDNode.Attributes("Remarks").Value <> "" Then
                ' The remarks label is blank when the header has no remarks. Otherwise the remark
                ' follows the "Remarks :" prefix with no space between them.
                xrTOCopy.lblRemarks.Text = "Remarks :" + sIDNode.Attributes("Remarks").Value
            Else
                xrTOCopy.lblRemarks.Text = ""
            End If

            ' Greeting text read earlier from the TOutFooterMsg option.
            xrTOCopy.lblGreetings.Text = Print_Greetings


            ' The Finally block still runs after this return, so the connection is closed before
            ' the caller uses the report. The report's data comes from the already-loaded DataSet.
            Return xrTOCopy
        Catch ex As Exception
            ' Only the inner message is carried over, prefixed with "TO Print-", whatever the
            ' original exception type.
            Throw New ApplicationException("TO Print-" & ex.Message)
        Finally
            ' Closes only when the connection was created and is not already closed. This covers a
            ' failure before Open and a failure after it.
            If Con IsNot Nothing AndAlso Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try
    End Function
    Public Property FilePath() As String Implements ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property
    Public Property ImagePath() As String Implements ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal Value As String)
            Print_ImagePath = Value
        End Set
    End Property
    ''' <summary>
    ''' The String value is stored in an Integer field through implicit conversion, so setting a
    ''' non-numeric string throws.
    ''' </summary>
    Public Property Mode() As String Implements ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property
    ''' <summary>
    ''' Source store code. CreatePrint uses it for precision, GST column option, transfer lookups,
    ''' one store-detail lookup, options and the tax break-up.
    ''' </summary>
    Public Property StoreCode() As Integer Implements ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property
    ''' <summary>
    ''' CreatePrint reads this only for the tax break-up parameters.
    ''' </summary>
    Public Property TerminalNumber() As Integer Implements ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Destination store code. It is passed as ToStore to the transfer helpers and used for the
    ''' second store-detail lookup.
    ''' </summary>
    Public Property ToStoreCode() As Integer Implements ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_ToStoreCode = Value
        End Set
    End Property
    ''' <summary>
    ''' Only checked for the text "copy" in any case when CreatePrint picks the title. It must not
    ''' be Nothing when CreatePrint runs.
    ''' </summary>
    Public Property Type() As String Implements ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
End Class
