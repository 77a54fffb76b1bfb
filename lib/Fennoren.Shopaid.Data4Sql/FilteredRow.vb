''' <summary>
''' The first row that a filter selects from the table named as the class, or Nothing. The
''' filter is SQL text written by the caller.
''' </summary>
Public MustInherit Class FilteredRow

    Protected Row As DataRow

    Protected Sub New(ByVal Filter As String, ByVal Con As DbConnection)
        Dim Cmd As DbCommand = Con.CreateCommand()
        Cmd.CommandText = "SELECT * FROM " & Me.GetType().Name & " WHERE " & Filter
        Dim Table As New DataTable
        Using Reader As DbDataReader = Cmd.ExecuteReader()
            Table.Load(Reader)
        End Using
        Row = Table.Select().FirstOrDefault()
    End Sub

End Class
