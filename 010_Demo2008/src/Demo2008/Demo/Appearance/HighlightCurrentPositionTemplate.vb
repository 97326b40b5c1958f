' A MultiRow grid template, shown in the toolbox, whose layout InitializeComponent builds on
' construction.
Imports System.ComponentModel

Namespace Demo2008.Demo.Appearance
<ToolboxItem(True)> Partial Public NotInheritable Class HighlightCurrentPositionTemplate
	Inherits GrapeCity.Win.MultiRow.Template

	Public Sub New()
		' この呼び出しはデザイナで必要です。
		InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。
	End Sub
End Class
End Namespace
