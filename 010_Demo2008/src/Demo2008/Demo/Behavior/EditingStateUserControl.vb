' Hosts a MultiRow grid demo in which a set of check boxes picks the grid's EditMode and a button
' starts editing from code. On load, the grid gets its template, data source and frozen row-header
' cell before the table adapter fills the dataset. After that, the handlers change only the grid's
' edit state.
Option Explicit On

Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
	Partial Public Class EditingStateUserControl
		Inherits DemoBaseUserControl

		Public Sub New()
			InitializeComponent()
		End Sub

		Private Sub EditingStateUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
			Me.gcMultiRow1.Template = New EditingStateTemplate()
			Me.gcMultiRow1.DataSource = Me.CombinationsBindingSource
			Me.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
			Me.gcMultiRow1.FreezeLines = New FreezeLines(New Line(LineStyle.Thin, Color.Transparent))
			Me.CombinationsTableAdapter.Fill(Me.sampleDataSet.Combinations)
		End Sub

		''' <summary>
		''' One handler serves all four check boxes. The first checked box in this order wins, and
		''' if none is checked, EditMode keeps its current value.
		''' </summary>
		Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editProgrammaticallyCheckBox.CheckedChanged, editOnShortcutKeyCheckBox.CheckedChanged, editOnkeystrokeOrShortcutkeyCheckBox.CheckedChanged, editOnEnterCheckBox.CheckedChanged
			If editOnShortcutKeyCheckBox.Checked Then
				Me.gcMultiRow1.EditMode = EditMode.EditOnShortcutKey
			ElseIf editOnkeystrokeOrShortcutkeyCheckBox.Checked Then
				Me.gcMultiRow1.EditMode = EditMode.EditOnKeystrokeOrShortcutKey
			ElseIf editOnEnterCheckBox.Checked Then
				Me.gcMultiRow1.EditMode = EditMode.EditOnEnter
			ElseIf editProgrammaticallyCheckBox.Checked Then
				Me.gcMultiRow1.EditMode = EditMode.EditProgrammatically
			End If
		End Sub

		Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
			Me.gcMultiRow1.BeginEdit(False)
		End Sub

	End Class
End Namespace
