Namespace Demo2008.Demo.Layout

<System.ComponentModel.ToolboxItem(True)> _
Partial Public NotInheritable Class RowHeaderAndFooterTemplate

    ''' <summary>
    ''' Without InitializeComponent the template has no cells, columns or header section.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
End Namespace
