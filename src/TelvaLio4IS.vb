Public Class TelvaLio4IS

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
