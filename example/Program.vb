''' <summary>
''' PrintBill StoreCode Date(yyyy-MM-dd) Series Number [TextFile]: prints the bill over the site
''' folder above this program's bin folder and writes its text to the file, or shows it.
''' </summary>
Module Program

    Function Main(ByVal Args() As String) As Integer
        Dim SiteFolder As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
        Dim TextFile As String = If(Args.Length > 4, Args(4), Path.GetTempFileName())
        Try
            BillRequest.Create(SiteFolder).Print(CInt(Args(0)), Date.Parse(Args(1), CultureInfo.InvariantCulture), Args(2), CInt(Args(3)), TextFile)
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        If Args.Length <= 4 Then
            Console.Write(File.ReadAllText(TextFile))
            File.Delete(TextFile)
        End If
        Return 0
    End Function

End Module
