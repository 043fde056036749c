Public Class ProcedureTests
    Private Shared Function TransferKeys(ByVal number As Integer) As Hashtable
        Return New Hashtable From {{"ToDate", #1/10/2020#}, {"ToNumber", number}, {"ToStore", 102}, {"FromStore", 101}, {"ToSeries", "TT"}}
    End Function

    Private Shared Function BreakUp(ByVal number As Integer) As DataTable
        Dim keys As New Hashtable From {{"TransDate", #1/10/2020#}, {"TransSeries", "TT"}, {"TransNumber", number}, {"StoreCode", 101}, {"TerminalNumber", 2}, {"TransID", 11}}
        Dim result As New DataSet
        Using con As Data.Common.DbConnection = Helper.GetConnection()
            con.Open()
            Helper.GetTaxBreakUpResult(con, keys, "SSP_GetTaxBreakUp4Transaction", True, Nothing, result, Nothing, Nothing)
        End Using
        Return result.Tables(0)
    End Function

    Private Shared Function Detail(ByVal number As Integer) As Xml.XmlElement
        Dim doc As New Xml.XmlDocument
        Using con As Data.Common.DbConnection = Helper.GetConnection()
            con.Open()
            doc.LoadXml(ToPrintHelper.GetTransferOutCopyDetail4Print(con, TransferKeys(number), 0, "0.00", "{0:0.000}"))
        End Using
        Return doc.DocumentElement
    End Function

    <Fact>
    Sub MissingStoreOrTransferGivesMessageTextAndAFailedCallItsError()
        Assert.Equal("No store with code 999", Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", "999"))
        Assert.Contains("does not exist", Helper.GetResult4StoredProcedure("ssp_NoSuchProcedure", "6"))
        Using con As Data.Common.DbConnection = Helper.GetConnection()
            con.Open()
            Assert.Equal("No transfer out TT9 of 10/01/2020 from store 101 to store 102", ToPrintHelper.GetTransferOutCopyHeader4Print(con, TransferKeys(9), "0.00", "{0:0.000}"))
            Assert.Equal("No lines in transfer out TT9", ToPrintHelper.GetTransferOutCopyDetail4Print(con, TransferKeys(9), 0, "0.00", "{0:0.000}"))
        End Using
    End Sub

    <Fact>
    Sub HeaderCarriesTheSendingStoresPrecisionAndBothGSTINs()
        Dim doc As New Xml.XmlDocument
        Using con As Data.Common.DbConnection = Helper.GetConnection()
            con.Open()
            doc.LoadXml(ToPrintHelper.GetTransferOutCopyHeader4Print(con, TransferKeys(1), "0.00", "{0:0.000}"))
        End Using
        Dim header As Xml.XmlElement = doc.SelectSingleNode("/TransferOutCopy/TransferOut")
        Assert.Equal("387.00", header.GetAttribute("TotalAmount"))
        Assert.Equal("7.000", header.GetAttribute("NetQuantity"))
        Assert.Equal("34TEST0101A1Z1", header.GetAttribute("StoreGSTIN"))
        Assert.Equal("29TEST0102A1Z2", header.GetAttribute("GSTTINNumber"))
        Assert.Equal("Karnataka", header.GetAttribute("StateName"))
    End Sub

    <Fact>
    Sub IGSTAndUTGSTAmountsLandInTheirColumns()
        Dim pen As Xml.XmlElement = Detail(1).FirstChild
        Assert.Equal({"12", "24.00", "0", "0.00"}, {"CSTValue", "CGSTAmount", "LSTValue", "SGSTAmount"}.Select(Function(a) pen.GetAttribute(a)))
        Dim ruler As Xml.XmlElement = Detail(2).FirstChild
        Assert.Equal({"9", "2.70", "9", "2.70"}, {"CSTValue", "CGSTAmount", "LSTValue", "SGSTAmount"}.Select(Function(a) ruler.GetAttribute(a)))
        Dim utgst As DataRow = BreakUp(2).Rows.Cast(Of DataRow).Single()
        Assert.Equal({0D, 2.7D, 2.7D, 0D}, {"SGST", "UTGST", "CGST", "IGST"}.Select(Function(c) CDec(utgst(c))))
    End Sub
End Class
