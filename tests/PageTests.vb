Public Class PageTests
    <Fact>
    Sub ShowsTheSampleTransfersPrint()
        Dim page As String = GetPage()
        For Each text As String In {"Stock Transfer Out Copy", ": TO49", "Anna Nagar Store", "RS Puram Store",
                                    "<td>Basmati Rice 5kg</td>", "<td>Herbal Toothpaste 150g</td>", "<td>Sandal Bath Soap 100g</td>",
                                    "<td>10</td>", "<td>8747.76</td>", "Rupees Eight Thousand Seven Hundred Forty Seven and Seventy Six Paise Only"}
            Assert.Contains(text, page)
        Next
        Assert.DoesNotContain("lblResult", page)
    End Sub

    <Fact>
    Sub ShowsOnlyTheErrorTextWhenTheTransferCannotBeRead()
        Execute("UPDATE Stores SET StoreCode = -2 WHERE StoreCode = 2")
        Dim page As String
        Try
            page = GetPage()
        Finally
            Execute("UPDATE Stores SET StoreCode = 2 WHERE StoreCode = -2")
        End Try
        Assert.Contains("<span id=""lblResult"">TO Print-No store with code 2-ssp_GetStoreDetails4PrintOut</span>", page)
        Assert.DoesNotContain("rptViewer", page)
        Assert.DoesNotContain("ReportToolbar1", page)
    End Sub
End Class
