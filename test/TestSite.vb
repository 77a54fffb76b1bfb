Imports Fennoren.InternalSales.Transaction.Example

''' <summary>
''' Prints the bills of BillDatabase through the example's BillRequest, over a site folder with
''' the test's config (the example's Web.config) and the test's assemblies in bin.
''' </summary>
Public Class TestSite

    Public Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "alvavex-test-site")
    Private Shared ReadOnly Host As BillRequest = CreateHost()

    Private Shared Function CreateHost() As BillRequest
        Directory.CreateDirectory(Path.Combine(Folder, "bin"))
        File.Copy(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, Path.Combine(Folder, "Web.config"), True)
        For Each Assembly As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory).Where(Function(f) f.EndsWith(".dll") OrElse f.EndsWith(".exe"))
            File.Copy(Assembly, Path.Combine(Folder, "bin", Path.GetFileName(Assembly)), True)
        Next
        Return BillRequest.Create(Folder)
    End Function

    Public Shared Function Print(ByVal StoreCode As Integer, ByVal Number As Integer) As String
        Dim TextFile As String = Path.GetTempFileName()
        Host.Print(StoreCode, BillDatabase.BillDate, "IS", Number, TextFile)
        Dim Text As String = File.ReadAllText(TextFile)
        File.Delete(TextFile)
        Return Text
    End Function

End Class
