Namespace Global.Fennoren.Web.Help
    ''' <summary>The form of the error text that FormatErrorMessage gives.</summary>
    Public Enum ErrorMsgFormat
        ''' <summary>The exception's message alone, for a user to read.</summary>
        ExceptionUserSimplify
    End Enum

    ''' <summary>
    ''' Database and format helpers of the print formats. The database is the one that the
    ''' connection string "Shopaid" in the settings names (Web.config on the site, App.config in
    ''' tests); the procedures are PostgreSQL functions (Database/Schema.sql).
    ''' </summary>
    Public Class Helper
        Private Shared ReadOnly Units() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        Private Shared ReadOnly ScaleValues() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly ScaleNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        ''' <summary>A new, closed connection to the database of the settings.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' The text that the procedure returns for the value, on a connection of its own, or the
        ''' error's message where the call fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Try
                Using con As DbConnection = GetConnection()
                    con.Open()
                    Return CStr(QueryScalar(con, Nothing, "SELECT " & procedureName & "(@Value)", "Value", value))
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>The store's value of the option named key, or Nothing where it is unset.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As String
            Return CStr(QueryScalar(con, transaction, "SELECT OptionValue FROM StoreOptions WHERE ParamKey = @ParamKey AND StoreCode = @StoreCode",
                "ParamKey", key, "StoreCode", storeCode))
        End Function

        ''' <summary>
        ''' The store's value of the option with these numbers, or Nothing where it is unset, which
        ''' reads as False.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal moduleID As Integer, ByVal optionID As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As Object
            Return QueryScalar(con, transaction, "SELECT OptionValue FROM StoreOptions WHERE ModuleID = @ModuleID AND OptionID = @OptionID AND StoreCode = @StoreCode",
                "ModuleID", moduleID, "OptionID", optionID, "StoreCode", storeCode)
        End Function

        ''' <summary>Fills result with the rows of the procedure; the table's keys name its parameters.</summary>
        Public Shared Sub GetTaxBreakUpResult(ByVal con As DbConnection, ByVal parameters As Hashtable, ByVal procedureName As String, ByVal isStoredProcedure As Boolean,
                                              ByVal transaction As DbTransaction, ByVal result As DataSet, ByVal reserved1 As Object, ByVal reserved2 As Object)
            Using adapter As New NpgsqlDataAdapter(ProcedureCommand(con, procedureName, parameters, transaction))
                adapter.Fill(result)
            End Using
        End Sub

        ''' <summary>The report format of the store's quantities, from its quantity decimal places.</summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal con As DbConnection, ByVal option1 As Boolean, ByVal storeCode As Integer, ByVal option2 As Boolean,
                                                          ByVal reserved As Object, ByVal option3 As Boolean, ByVal transaction As DbTransaction) As String
            Dim places As Object = QueryScalar(con, transaction, "SELECT QtyDecimalPlaces FROM Stores WHERE StoreCode = @StoreCode", "StoreCode", storeCode)
            Return "{0:" & GetPrecision4FormatFnc(CInt(places)) & "}"
        End Function

        ''' <summary>The Format pattern for amounts with that many decimal places: 2 gives "0.00", 0 gives "0".</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal decimalPlaces As Integer) As String
            If decimalPlaces <= 0 Then Return "0"
            Return "0." & New String("0"c, decimalPlaces)
        End Function

        ''' <summary>
        ''' The amount in Indian rupees and paise, in words: "125050.50" gives "Rupees One Lakh
        ''' Twenty Five Thousand Fifty and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As String) As String
            Dim value As Decimal = Math.Round(CDec(amount), 2)
            Dim rupees As Long = CLng(Decimal.Truncate(value))
            Dim paise As Long = CLng((value - rupees) * 100)
            Dim words As String = "Rupees " & If(rupees = 0, "Zero", NumberInWords(rupees))
            If paise <> 0 Then words &= " and " & NumberInWords(paise) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal number As Long) As String
            For i As Integer = 0 To ScaleValues.Length - 1
                If number >= ScaleValues(i) Then
                    Return (NumberInWords(number \ ScaleValues(i)) & " " & ScaleNames(i) & " " & NumberInWords(number Mod ScaleValues(i))).Trim()
                End If
            Next
            If number >= 20 Then Return (Tens(CInt(number \ 10)) & " " & Units(CInt(number Mod 10))).Trim()
            Return Units(CInt(number))
        End Function

        ''' <summary>The text that a page shows a user when ex ends its work: the message alone.</summary>
        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal format As ErrorMsgFormat) As String
            Return ex.Message
        End Function

        ''' <summary>The first value that the query returns, or Nothing; the parameters come as name and value pairs.</summary>
        Friend Shared Function QueryScalar(ByVal con As DbConnection, ByVal transaction As DbTransaction, ByVal sql As String, ByVal ParamArray namesAndValues() As Object) As Object
            Using cmd As New NpgsqlCommand(sql, DirectCast(con, NpgsqlConnection), DirectCast(transaction, NpgsqlTransaction))
                For i As Integer = 0 To namesAndValues.Length - 1 Step 2
                    cmd.Parameters.AddWithValue(CStr(namesAndValues(i)), namesAndValues(i + 1))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>"SELECT * FROM procedure(key => @key, ...)", with one parameter for each key of the table.</summary>
        Friend Shared Function ProcedureCommand(ByVal con As DbConnection, ByVal procedureName As String, ByVal parameters As Hashtable, ByVal transaction As DbTransaction) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand("", DirectCast(con, NpgsqlConnection), DirectCast(transaction, NpgsqlTransaction))
            Dim arguments As New List(Of String)
            For Each parameter As DictionaryEntry In parameters
                arguments.Add(parameter.Key & " => @" & parameter.Key)
                cmd.Parameters.AddWithValue(CStr(parameter.Key), parameter.Value)
            Next
            cmd.CommandText = "SELECT * FROM " & procedureName & "(" & String.Join(", ", arguments) & ")"
            Return cmd
        End Function
    End Class
End Namespace
