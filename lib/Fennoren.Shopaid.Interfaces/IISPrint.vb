''' <summary>
''' A bill print: the host sets the bill's store, date, series and number and calls CreatePrint
''' for the filled report.
''' </summary>
Public Interface IISPrint

    Property StoreCode() As Integer
    Property TerminalNumber() As Integer
    Property TransactionDate() As Date
    Property TransactionNumber() As Integer
    Property TransactionSeries() As String
    Property Type() As String
    Property FilePath() As String
    Property Mode() As String

    Function CreatePrint() As Object

End Interface
