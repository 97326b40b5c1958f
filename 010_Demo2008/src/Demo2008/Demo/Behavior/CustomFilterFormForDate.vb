' Dialog for picking a date range; the constructor builds its controls.
Namespace Demo2008.Demo.Behavior
Public Class CustomFilterFormForDate

    Public Sub New()

        InitializeComponent()

    End Sub
End Class
End Namespace
