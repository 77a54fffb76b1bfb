Imports System.Web
Imports System.Web.Hosting

''' <summary>
''' Does the host web application's part: inside an ASP.NET application domain over a site
''' folder, for one request, prints a bill with AlvaVex and writes the report's text to a file.
''' </summary>
Public Class BillRequest
    Inherits MarshalByRefObject

    ''' <summary>
    ''' A BillRequest in a new application domain over the site folder, whose bin folder must
    ''' hold this assembly.
    ''' </summary>
    Public Shared Function Create(ByVal SiteFolder As String) As BillRequest
        Return ApplicationHost.CreateApplicationHost(GetType(BillRequest), "/", SiteFolder)
    End Function

    Public Sub Print(ByVal StoreCode As Integer, ByVal TransactionDate As Date, ByVal TransactionSeries As String, ByVal TransactionNumber As Integer, ByVal TextFile As String)
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", New StringWriter))
        Dim Bill As New AlvaVex With {.StoreCode = StoreCode, .TransactionDate = TransactionDate, .TransactionSeries = TransactionSeries, .TransactionNumber = TransactionNumber}
        Dim Report As TelvaLio4IS = Bill.CreatePrint()
        Report.ExportToText(TextFile)
    End Sub

End Class
