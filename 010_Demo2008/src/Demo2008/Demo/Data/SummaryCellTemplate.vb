' Partial class whose constructor runs InitializeComponent each time an instance is created.
Namespace Demo2008.Demo.Data
Partial Public NotInheritable Class SummaryCellTemplate

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
