''' <summary>
''' Reads a bill for printing through the bill copy procedures. Each returns the procedure's
''' text, or the error's message as text.
''' </summary>
Public Class BillPrintHelper

    Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal PrintType As Integer) As String
        Return GetBillCopy4Print(Con, "ssp_BillCopyHeader4Print", Params, PrintType)
    End Function

    Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal PrintType As Integer) As String
        Return GetBillCopy4Print(Con, "ssp_BillCopyDetail4Print", Params, PrintType)
    End Function

    ' Runs the procedure on the given connection with the bill's date, series, number and store
    ' from the table, then the print type.
    Private Shared Function GetBillCopy4Print(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal Params As Hashtable, ByVal PrintType As Integer) As String
        Try
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = ProcedureName
            For Each Value As Object In {Params("BDate"), Params("BSeries"), Params("BNumber"), Params("SCode"), PrintType}
                Dim Param As DbParameter = Cmd.CreateParameter()
                Param.Value = Value
                Cmd.Parameters.Add(Param)
            Next
            Return Cmd.ExecuteScalar()
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

End Class
