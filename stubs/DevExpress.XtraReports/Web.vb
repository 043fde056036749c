' Stand-in for the DevExpress report viewer and toolbar web controls, which no registry here serves.
' ReportViewer shows the report that it is given as plain HTML: its bands in print order, the
' detail band once for each row of the DataSource's table named by DataMember, each label as its
' text and each table as an HTML table of its cells' texts. ReportToolbar is an empty bar.
Namespace DevExpress.XtraReports.Web
    Public Class ReportViewer
        Inherits WebControls.WebControl

        Private Shared ReadOnly PrintOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand),
            GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Report As XtraReport

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            Dim data As DataSet = TryCast(Report.DataSource, DataSet)
            For Each kind As Type In PrintOrder
                For Each band As Band In Report.Bands.FindAll(Function(b) b.GetType() Is kind)
                    If kind IsNot GetType(DetailBand) Then
                        WriteContents(writer, band, Nothing)
                    ElseIf data IsNot Nothing Then
                        For Each row As DataRow In data.Tables(Report.DataMember).Rows
                            WriteContents(writer, band, row)
                        Next
                    End If
                Next
            Next
        End Sub

        Private Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            Dim table As XRTable = TryCast(control, XRTable)
            If table Is Nothing Then
                writer.Write("<div>")
                WriteContents(writer, control, row)
                writer.Write("</div>")
                Return
            End If
            writer.Write("<table border=""1"">")
            For Each tableRow As XRTableRow In table.Rows
                writer.Write("<tr>")
                For Each cell As XRTableCell In tableRow.Cells
                    writer.Write("<td>")
                    WriteContents(writer, cell, row)
                    writer.Write("</td>")
                Next
                writer.Write("</tr>")
            Next
            writer.Write("</table>")
        End Sub

        ''' <summary>A control that holds others shows them; any other shows its text.</summary>
        Private Sub WriteContents(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            If control.Controls.Count = 0 Then
                Dim text As String = HttpUtility.HtmlEncode(If(TextOf(control, row), ""))
                writer.Write(text.Replace(vbCrLf, vbLf).Replace(vbLf, "<br />"))
            End If
            For Each child As XRControl In control.Controls
                WriteControl(writer, child, row)
            Next
        End Sub

        ''' <summary>A bound Text shows the row's value of the column that the binding names, or
        ''' nothing where no such column is in the row.</summary>
        Private Shared Function TextOf(ByVal control As XRControl, ByVal row As DataRow) As String
            Dim binding As XRBinding = control.DataBindings.Find(Function(b) b.PropertyName = "Text")
            If binding Is Nothing Then Return control.Text
            Dim column As String = binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)
            If row Is Nothing OrElse Not row.Table.Columns.Contains(column) Then Return ""
            Return Convert.ToString(row(column))
        End Function
    End Class

    Public Class ReportToolbar
        Inherits WebControls.WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class
End Namespace
