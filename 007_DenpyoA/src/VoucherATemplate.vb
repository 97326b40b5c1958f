' Marked as a toolbox item; constructing it just calls InitializeComponent.
<System.ComponentModel.ToolboxItem(True)> _
Partial Public Class VoucherATemplate

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
