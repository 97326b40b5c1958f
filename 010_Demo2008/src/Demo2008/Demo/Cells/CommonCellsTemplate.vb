' Defines a MultiRow template, marked for the toolbox, whose contents InitializeComponent sets up
' during construction.
Namespace Demo2008.Demo.Cells
<System.ComponentModel.ToolboxItem(True)> _
Partial Public NotInheritable Class CommonCellsTemplate
	Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
End Namespace
