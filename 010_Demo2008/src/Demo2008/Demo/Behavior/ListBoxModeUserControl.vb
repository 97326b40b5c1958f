' Shows employee records in a MultiRow grid that opens in list-box view mode, with four check
' boxes switching the view mode at run time. The Load handler sets up and binds the grid, then has
' the table adapter fill the data set.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Imports GrapeCity.Win.MultiRow


Namespace Demo2008.Demo.Behavior
''' <summary>
''' ListBoxModeUserControl.
''' </summary>
Partial Public Class ListBoxModeUserControl
    Inherits DemoBaseUserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ListBoxModeUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.gcMultiRow1.Template = New ListBoxModeTemplate()
        Me.gcMultiRow1.DataSource = Me.EmployeesBindingSource
        Me.gcMultiRow1.ViewMode = ViewMode.ListBox
        ' Keeps the row header cell frozen on the left, with the freeze line drawn in a
        ' transparent color.
        Me.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        Me.gcMultiRow1.FreezeLines = New FreezeLines(New Line(LineStyle.Reduced27Left, Color.Transparent))
        Me.gcMultiRow1.AllowUserToAddRows = False
        Me.EmployeesTableAdapter.Fill(Me.sampleDataSet1.Employees)
    End Sub

    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayCheckBox.CheckedChanged, _
        rowCheckBox.CheckedChanged, listBoxCheckBox.CheckedChanged, defaultCheckBox.CheckedChanged

        ' Boxes are tested in a fixed order, so if several are checked the first one here wins; if
        ' none is checked the mode stays as it was.
        If Me.defaultCheckBox.Checked Then
            Me.gcMultiRow1.ViewMode = ViewMode.Default
        ElseIf Me.displayCheckBox.Checked Then
            Me.gcMultiRow1.ViewMode = ViewMode.Display
        ElseIf Me.rowCheckBox.Checked Then
            Me.gcMultiRow1.ViewMode = ViewMode.Row
        ElseIf Me.listBoxCheckBox.Checked Then
            Me.gcMultiRow1.ViewMode = ViewMode.ListBox
        End If
    End Sub
End Class
End Namespace
