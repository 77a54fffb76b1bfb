''' <summary>
''' Connection, stored procedure, amount and precision helpers for the bill prints. The
''' connection string "Shopaid" and the setting "Precision" (decimal places) come from the
''' application's config file.
''' </summary>
Public Class Helper

    ''' <summary>
    ''' A new, closed connection through the provider that the connection string names.
    ''' </summary>
    Public Shared Function GetConnection() As DbConnection
        Dim Setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Shopaid")
        Dim Con As DbConnection = DbProviderFactories.GetFactory(Setting.ProviderName).CreateConnection()
        Con.ConnectionString = Setting.ConnectionString
        Return Con
    End Function

    ''' <summary>
    ''' Runs the procedure with the one value on a connection of its own and returns its text,
    ''' or the error's message as text.
    ''' </summary>
    Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
        Try
            Using Con As DbConnection = GetConnection()
                Con.Open()
                Dim Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandType = CommandType.StoredProcedure
                Cmd.CommandText = ProcedureName
                Dim Param As DbParameter = Cmd.CreateParameter()
                Param.Value = Value
                Cmd.Parameters.Add(Param)
                Return Cmd.ExecuteScalar()
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The amount in words with Indian grouping, e.g. "120000.50" gives "Rupees One Lakh Twenty
    ''' Thousand and Fifty Paise Only". Blank text gives blank text.
    ''' </summary>
    Public Shared Function AmountInWords(ByVal AmountText As String) As String
        If Trim(AmountText) = "" Then Return ""
        Dim Amount As Decimal = CDec(Val(AmountText))
        Dim Rupees As Long = Fix(Amount)
        Dim Paise As Long = Math.Round((Amount - Rupees) * 100)
        Dim Text As String = "Rupees " & If(Rupees = 0, "Zero", NumberInWords(Rupees))
        If Paise <> 0 Then Text &= " and " & NumberInWords(Paise) & " Paise"
        Return Text & " Only"
    End Function

    Private Shared Function NumberInWords(ByVal Number As Long) As String
        Dim Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Dim Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        For Each Part In {(10000000L, "Crore"), (100000L, "Lakh"), (1000L, "Thousand"), (100L, "Hundred")}
            If Number >= Part.Item1 Then Return (NumberInWords(Number \ Part.Item1) & " " & Part.Item2 & " " & NumberInWords(Number Mod Part.Item1)).Trim()
        Next
        If Number >= 20 Then Return (Tens(Number \ 10) & " " & Ones(Number Mod 10)).Trim()
        Return Ones(Number)
    End Function

    ''' <summary>
    ''' The format for Format and ToString that shows the given decimal places, e.g. "F2".
    ''' </summary>
    Public Shared Function GetPrecision4FormatFnc(ByVal DecimalPlaces As Integer) As String
        Return "F" & DecimalPlaces
    End Function

    ''' <summary>
    ''' The report binding format for the decimal places in the settings, e.g. "{0:F2}".
    ''' </summary>
    Public Shared Function GetPrecision4Reports() As String
        Return "{0:" & GetPrecision4Trans() & "}"
    End Function

    ''' <summary>
    ''' The format for the decimal places in the settings, e.g. "F2".
    ''' </summary>
    Public Shared Function GetPrecision4Trans() As String
        Return GetPrecision4FormatFnc(CInt(ConfigurationManager.AppSettings("Precision")))
    End Function

End Class
