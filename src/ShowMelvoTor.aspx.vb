' On page load, gets the "MelvoTor" print format from TOPrintFormatFactory, sets its transaction
' values, and shows the report it creates in rptViewer; any exception hides the viewer and toolbar
' and shows a simplified message in lblResult.
Imports System.Web.UI
Imports Fennoren.Web.Help

Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Transaction
Imports DevExpress.XtraReports
Imports System.Web
Imports Fennoren.Shopaid.Misc
Partial Public Class ShowMelvoTor
Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Dim f As ITOPrint

            f = TOPrintFormatFactory. _
                PlugFormat("MelvoTor")

            ' Every value is hard-coded, so each load prints the same transaction.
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

            Dim x = f.CreatePrint

            rptViewer.Report = x
        Catch ex As Exception
            ' The viewer and toolbar are hidden together, so only the error label remains visible.
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            lblResult.Visible = True
            lblResult.Text = Fennoren.Web.Help.Helper.FormatErrorMessage(ex, ErrorMsgFormat.ExceptionUserSimplify)
        End Try
    End Sub

End Class
