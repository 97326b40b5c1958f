' When the control loads, it gives the grid a new TextRotationAndVerticalTemplate, freezes columns
' up to the cell named "rowHeaderCell1", and shows exactly one row with no extra new-row line.
Namespace Demo2008.Demo.Appearance
Partial Public Class TextRotationAndVerticalUserControl
    Inherits DemoBaseUserControl
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub TextRotationAndVerticalUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.gcMultiRow1.Template = New TextRotationAndVerticalTemplate()
        Me.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        Me.gcMultiRow1.FreezeLines = New GrapeCity.Win.MultiRow.FreezeLines(New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), Color.Transparent))
        Me.gcMultiRow1.AllowUserToAddRows = False
        Me.gcMultiRow1.RowCount = 1
        Me.gcMultiRow1.ScrollMode = CType(1, GrapeCity.Win.MultiRow.ScrollMode)
        ' UseVerticalUnderLine is set through the GcMultiRow type rather than this grid, so the
        ' setting is shared and not limited to this instance.
        GrapeCity.Win.MultiRow.GcMultiRow.UseVerticalUnderLine = True
    End Sub
End Class
End Namespace
