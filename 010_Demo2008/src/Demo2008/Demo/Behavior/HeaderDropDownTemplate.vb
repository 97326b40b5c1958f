' Toolbox-visible template whose constructor builds its layout on creation.
Namespace Demo2008.Demo.Behavior
<System.ComponentModel.ToolboxItem(True)> _
Partial Public NotInheritable Class HeaderDropDownTemplate
    Public Sub New()

        InitializeComponent()
    End Sub
End Class
End Namespace
