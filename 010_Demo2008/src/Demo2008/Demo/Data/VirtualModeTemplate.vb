Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Data
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Partial Class VirtualModeTemplate
    Inherits Template

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


End Class
End Namespace
