' A sealed MultiRow template, offered in the designer toolbox, initialized when constructed.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
<System.ComponentModel.ToolboxItem(True)>
Partial Public NotInheritable Class ValidationTemplate
    Inherits Template
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
