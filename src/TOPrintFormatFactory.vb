Namespace Global.Fennoren.Shopaid.Transaction
    Public Class TOPrintFormatFactory
        ''' <summary>
        ''' A new instance of the ITOPrint class whose name is formatName, from the program's loaded
        ''' assemblies; "MelvoTor" gives a MelvoTor.
        ''' </summary>
        Public Shared Function PlugFormat(ByVal formatName As String) As ITOPrint
            For Each loaded As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                For Each format As Type In loaded.GetTypes()
                    If format.Name = formatName AndAlso GetType(ITOPrint).IsAssignableFrom(format) Then
                        Return CType(Activator.CreateInstance(format), ITOPrint)
                    End If
                Next
            Next
            Throw New ApplicationException("No TO print format named " & formatName)
        End Function
    End Class
End Namespace
