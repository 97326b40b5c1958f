' Defines a sealed MultiRow template, offered in the toolbox, that sets itself up when
' constructed.
Namespace Demo2008.Demo.Others
''' <summary>
''' シングルレコード用の Template クラス
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Partial Public NotInheritable Class SingleRowTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()
        ' Builds the template's contents before any caller uses the new instance.
        Me.InitializeComponent()
    End Sub
End Class
End Namespace
