Namespace Global.Fennoren.Web.Util4TOPrint
    ''' <summary>
    ''' Reads the transfer-out copy's XML. The table's keys (ToDate, ToNumber, ToStore, FromStore,
    ''' ToSeries) name the procedures' parameters; the procedures format amounts and quantities with
    ''' the sending store's decimal places themselves.
    ''' </summary>
    Public Class ToPrintHelper
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal con As DbConnection, ByVal parameters As Hashtable, ByVal precision As String, ByVal qtyPrecision As String) As String
            Return CStr(Help.Helper.ProcedureCommand(con, "ssp_TransferOutCopyHeaderXML4Print", parameters, Nothing).ExecuteScalar())
        End Function

        Public Shared Function GetTransferOutCopyDetail4Print(ByVal con As DbConnection, ByVal parameters As Hashtable, ByVal reserved As Integer, ByVal precision As String, ByVal qtyPrecision As String) As String
            Return CStr(Help.Helper.ProcedureCommand(con, "ssp_TransferOutCopyDetailXML4Print", parameters, Nothing).ExecuteScalar())
        End Function
    End Class
End Namespace
