' Declares a sealed MultiRow template type that adds no members.
Option Explicit On
Namespace Demo2008.Demo.Appearance
	''' <summary>
	''' Marking it ToolboxItem(True) lets designers show it in the toolbox.
	''' </summary>
	<System.ComponentModel.ToolboxItem(True)> _
	Public NotInheritable Class PrintingTemplate
		Inherits GrapeCity.Win.MultiRow.Template

	End Class
End Namespace
