Public Class PrintTests
    <Fact>
    Sub PrintsTheSampleTransfer()
        Dim report As XtraReport = SamplePrint().CreatePrint()
        Dim head As String = vbCrLf & "Sample Traders Pvt Ltd" & vbCrLf & "Stock Transfer Out Copy" & vbCrLf
        Assert.Equal(head, Find(report, "cellHead").Text)
        Assert.Equal(head, Find(report, "BrandORsetupName").Text)
        Assert.Equal(": TO49", Find(report, "lblTONo1").Text)
        Assert.Equal(": 19/06/2017", Find(report, "lblTODate").Text)
        Assert.Equal(": Tamil Nadu & 33", Find(report, "lblToStatename1").Text)
        Assert.Equal("Anna Nagar Store" & vbCrLf & "12 Second Avenue" & vbCrLf & "Anna Nagar" & vbCrLf & "Phone : 044-26161234" & vbLf &
                     "DL No : TN-CHN-20B-1234" & vbLf & "GSTIN  : 33AAACS1234F1Z5" & vbLf & "CIN   : U52100TN2010PTC076543" & vbLf, Find(report, "CellToStore").Text)
        Assert.Equal("RS Puram Store" & vbCrLf & "45 DB Road" & vbCrLf & "RS Puram" & vbCrLf & "Phone : 0422-2541234" & vbLf &
                     "GSTIN  : 33AAACS1234F2Z4" & vbLf, Find(report, "CellFromStore").Text)
        Assert.Equal("12 Second Avenue," & vbCrLf & "Anna Nagar," & vbCrLf & "Chennai-600040." & vbCrLf, Find(report, "lblToAddres1").Text)

        Dim lines As DataTable = DirectCast(report.DataSource, DataSet).Tables(report.DataMember)
        Assert.Equal({"Basmati Rice 5kg", "Herbal Toothpaste 150g", "Sandal Bath Soap 100g"}, lines.Rows.Cast(Of DataRow)().Select(Function(r) r("ProductName")))
        Assert.Equal("10", lines.Rows(0)("Quantity"))
        Assert.Equal("ProductDetail.Quantity", Find(report, "cellQuantity").DataBindings(0).DataMember)
        Assert.Equal("ProductDetail.SGSTAmount", Find(report, "cellSAmt").DataBindings(0).DataMember)

        Assert.Equal("94", Find(report, "cellTotQty").Text)
        Assert.Equal("457.88", Find(report, "cellTotCGST").Text)
        Assert.Equal("457.88", Find(report, "cellTotSGST").Text)
        Assert.Equal("0.00", Find(report, "cellTotCESS").Text)
        Assert.Equal("8747.76", Find(report, "cellTotalAmount").Text)

        Dim breakUp As XRTable = Find(report, "TableTaxDetails")
        Assert.Equal({"GST 5%", "3800.00", "95.00", "95.00", "0.00", "0.00", "190.00"}, breakUp.Rows(0).Cells.Select(Function(c) c.Text))
        Assert.Equal({"GST 18%", "4032.00", "362.88", "362.88", "0.00", "0.00", "725.76"}, breakUp.Rows(1).Cells.Select(Function(c) c.Text))
        Assert.Equal("Rupees Eight Thousand Seven Hundred Forty Seven and Seventy Six Paise Only", Find(report, "lblAmtInWords").Text)
        Assert.Equal("Remarks :Weekly replenishment", Find(report, "lblRemarks").Text)
        Assert.Equal("Thank you. Goods once transferred are checked at the receiving store.", Find(report, "lblGreetings").Text)
    End Sub

    <Fact>
    Sub TitleFollowsTheTypeAndACancelledTransferIsAlwaysCancelled()
        Dim plain As ITOPrint = SamplePrint()
        plain.Type = "Transfer Out"
        Assert.EndsWith(vbCrLf & "Stock Transfer Out " & vbCrLf, Find(plain.CreatePrint(), "cellHead").Text)
        Dim cancelled As ITOPrint = TestPrint(2)
        cancelled.Type = "Transfer Out"
        Assert.EndsWith(vbCrLf & "Stock Transfer Out CANCELLED" & vbCrLf, Find(cancelled.CreatePrint(), "cellHead").Text)
    End Sub

    <Fact>
    Sub IGSTTransferFillsTheIGSTColumnsAndASecondRateAddsABreakUpRow()
        Dim report As XtraReport = TestPrint(1).CreatePrint()
        Assert.Equal(vbCrLf & "Test Brand" & vbCrLf & "Stock Transfer Out Copy" & vbCrLf, Find(report, "cellHead").Text)
        Assert.Equal("Test Brand", Find(report, "BrandORsetupName").Text)
        Assert.Equal("ProductDetail.CSTValue", Find(report, "cellIRate").DataBindings(0).DataMember)
        Assert.Equal("ProductDetail.CGSTAmount", Find(report, "cellIAmt").DataBindings(0).DataMember)
        Assert.Equal("0", Find(report, "cellCAmt").DataBindings(0).DataMember)
        Assert.Equal("35.00", Find(report, "cellTotIGST").Text)
        Assert.Equal("", Find(report, "cellTotCGST").Text)
        Assert.Equal("2.00", Find(report, "cellTotCESS").Text)
        Assert.Equal("387.00", Find(report, "cellTotalAmount").Text)
        Assert.Equal("7", Find(report, "cellTotQty").Text)

        Dim breakUp As XRTable = Find(report, "TableTaxDetails")
        Assert.Equal({"GST 5%", "100.00", "0.00", "0.00", "5.00", "0.00", "5.00"}, breakUp.Rows(0).Cells.Select(Function(c) c.Text))
        Assert.Equal({"GST 12%", "250.00", "0.00", "0.00", "30.00", "2.00", "32.00"}, breakUp.Rows(1).Cells.Select(Function(c) c.Text))
        Assert.Equal("", Find(report, "lblRemarks").Text)
        Assert.Null(Find(report, "lblGreetings").Text)
    End Sub

    <Fact>
    Sub UTGSTTransferFillsTheUTGSTAndCGSTColumns()
        Dim report As XtraReport = TestPrint(2).CreatePrint()
        Assert.Equal("UTGST", Find(report, "XrTableCell27").Text)
        Assert.Equal("UTGST", Find(report, "XrTableCell34").Text)
        Assert.Equal("2.70", Find(report, "cellTotSGST").Text)
        Assert.Equal("2.70", Find(report, "cellTotCGST").Text)
        Assert.Equal("", Find(report, "cellTotIGST").Text)
        Dim breakUp As XRTable = Find(report, "TableTaxDetails")
        Assert.Equal({"GST 18%", "30.00", "2.70", "2.70", "0.00", "0.00", "5.40"}, breakUp.Rows.Single().Cells.Select(Function(c) c.Text))
    End Sub

    <Fact>
    Sub MissingStoreEndsThePrintWithTheProceduresName()
        Dim print As ITOPrint = SamplePrint()
        print.ToStoreCode = 999
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() print.CreatePrint())
        Assert.Equal("TO Print-No store with code 999-ssp_GetStoreDetails4PrintOut", ex.Message)
    End Sub

    <Fact>
    Sub PlugFormatNamesAnUnknownFormat()
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() TOPrintFormatFactory.PlugFormat("NoSuchFormat"))
        Assert.Contains("NoSuchFormat", ex.Message)
    End Sub

    <Fact>
    Sub AmountInWordsSpellsEachUnit()
        Assert.Equal("Rupees One Lakh Twenty Five Thousand Fifty and Fifty Paise Only", Helper.AmountInWords("125050.50"))
        Assert.Equal("Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine Only", Helper.AmountInWords("123456789.00"))
        Assert.Equal("Rupees One Hundred Eleven and Five Paise Only", Helper.AmountInWords("111.05"))
        Assert.Equal("Rupees Zero Only", Helper.AmountInWords("0.00"))
    End Sub

    <Fact>
    Sub FormatPatternHasTheStoresDecimalPlaces()
        Assert.Equal("0.00", Helper.GetPrecision4FormatFnc(2))
        Assert.Equal("0", Helper.GetPrecision4FormatFnc(0))
    End Sub
End Class
