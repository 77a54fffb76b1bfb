Imports System.Web.Hosting

''' <summary>
''' Prints a bill as the host web application does: inside an ASP.NET application domain over a
''' site folder, within one request, returning the report's exported text.
''' </summary>
Public Class PrintHost
    Inherits MarshalByRefObject

    ' Makes the site folder (the test's config as Web.config, its assemblies in bin) and the host in it.
    Public Shared Function Create(ByVal SiteFolder As String) As PrintHost
        Directory.CreateDirectory(Path.Combine(SiteFolder, "bin"))
        File.Copy(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, Path.Combine(SiteFolder, "Web.config"), True)
        For Each Assembly As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.dll")
            File.Copy(Assembly, Path.Combine(SiteFolder, "bin", Path.GetFileName(Assembly)), True)
        Next
        Return ApplicationHost.CreateApplicationHost(GetType(PrintHost), "/", SiteFolder)
    End Function

    Public Function Print(ByVal StoreCode As Integer, ByVal BillDate As Date, ByVal Series As String, ByVal Number As Integer) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", New StringWriter))
        Dim Bill As New AlvaVex With {.StoreCode = StoreCode, .TransactionDate = BillDate, .TransactionSeries = Series, .TransactionNumber = Number}
        Dim Report As TelvaLio4IS = Bill.CreatePrint()
        Dim TextFile As String = Path.GetTempFileName()
        Report.ExportToText(TextFile)
        Dim Text As String = File.ReadAllText(TextFile)
        File.Delete(TextFile)
        Return Text
    End Function

End Class
