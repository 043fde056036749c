Namespace Global.Fennoren.Shopaid.Data4Sql
    ''' <summary>The store that a filter such as "StoreCode=6" selects.</summary>
    Public Class Store
        ''' <summary>The store's decimal places for amounts.</summary>
        Public ReadOnly Property Precision As Integer

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim columnAndValue() As String = filter.Split("="c)
            Precision = CInt(Web.Help.Helper.QueryScalar(con, Nothing, "SELECT DecimalPlaces FROM Stores WHERE " & columnAndValue(0).Trim() & "::text = @Value",
                "Value", columnAndValue(1).Trim()))
        End Sub
    End Class

    Public Class Setup
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Return CStr(Web.Help.Helper.QueryScalar(con, Nothing, "SELECT ClientName FROM Setup"))
        End Function
    End Class
End Namespace
