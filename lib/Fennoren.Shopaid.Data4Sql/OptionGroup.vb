Public Class OptionGroup
    Inherits FilteredRow

    Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
        MyBase.New(Filter, Con)
    End Sub

End Class
