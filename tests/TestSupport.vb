' The tests share one database and site, and the page's error test changes the sample data.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The joins of the tests: prints asked for as ShowMelvoTor.aspx.vb asks, a report's controls by
''' name, the site's page and SQL on the test database.
''' </summary>
Module TestSupport
    ''' <summary>The format "MelvoTor" with the sample transfer's properties, as the page sets them.</summary>
    Function SamplePrint() As ITOPrint
        Dim f As ITOPrint = TOPrintFormatFactory.PlugFormat("MelvoTor")
        With f
            .StoreCode = 6
            .TerminalNumber = 1
            .TransactionDate = "2017-06-19"
            .TransactionNumber = 49
            .TransactionSeries = "TO"
            .FilePath = ""
            .Type = "Transfer Out Copy"
            .ToStoreCode = 2
        End With
        Return f
    End Function

    ''' <summary>The format "MelvoTor" with the test transfer TT(number) of TestData.sql.</summary>
    Function TestPrint(ByVal number As Integer) As ITOPrint
        Dim f As ITOPrint = SamplePrint()
        f.StoreCode = 101
        f.TerminalNumber = 2
        f.TransactionDate = "2020-01-10"
        f.TransactionNumber = number
        f.TransactionSeries = "TT"
        f.ToStoreCode = 102
        Return f
    End Function

    Function Find(ByVal report As XtraReport, ByVal name As String) As XRControl
        Return Descendants(report.Bands).First(Function(c) c.Name = name)
    End Function

    Private Function Descendants(ByVal controls As IEnumerable(Of XRControl)) As IEnumerable(Of XRControl)
        Return controls.SelectMany(Function(c) {c}.Concat(Descendants(Children(c))))
    End Function

    Private Function Children(ByVal control As XRControl) As IEnumerable(Of XRControl)
        If TypeOf control Is XRTable Then Return DirectCast(control, XRTable).Rows
        If TypeOf control Is XRTableRow Then Return DirectCast(control, XRTableRow).Cells
        Return control.Controls
    End Function

    Function GetPage() As String
        Using client As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            Return client.DownloadString(ConfigurationManager.AppSettings("SiteUrl") & "ShowMelvoTor.aspx")
        End Using
    End Function

    Sub Execute(ByVal sql As String)
        Using con As Data.Common.DbConnection = Helper.GetConnection()
            con.Open()
            Using cmd As Data.Common.DbCommand = con.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
