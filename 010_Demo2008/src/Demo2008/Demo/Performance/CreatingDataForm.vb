' Performance demo form whose constructor only runs designer-generated initialization.
Namespace Demo2008.Demo.Performance
Public Class CreatingDataForm

    Public Sub New()
        Me.InitializeComponent()
    End Sub

End Class
End Namespace
