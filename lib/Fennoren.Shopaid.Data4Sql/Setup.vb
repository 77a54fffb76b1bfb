Public Class Setup
    Inherits FilteredRow

    Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
        MyBase.New(Filter, Con)
    End Sub

    Public ReadOnly Property Information() As String
        Get
            Return Row("Information")
        End Get
    End Property

    Public Shared Function GetClientName(ByVal Con As DbConnection) As String
        Dim Cmd As DbCommand = Con.CreateCommand()
        Cmd.CommandText = "SELECT ClientName FROM Setup ORDER BY SetupID"
        Return Cmd.ExecuteScalar()
    End Function

End Class
