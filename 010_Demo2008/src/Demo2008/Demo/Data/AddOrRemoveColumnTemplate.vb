' A sealed GrapeCity MultiRow template whose constructor only calls InitializeComponent.
Namespace Demo2008.Demo.Data
''' <summary>
''' Lets the designer toolbox list this template.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public NotInheritable Class AddOrRemoveColumnTemplate
	Inherits GrapeCity.Win.MultiRow.Template

	''' <summary>
	''' コンストラクタです。
	''' </summary>
	Public Sub New()
		Me.InitializeComponent()
	End Sub

End Class
End Namespace
