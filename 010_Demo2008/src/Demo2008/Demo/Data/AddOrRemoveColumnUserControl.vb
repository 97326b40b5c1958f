' Sets up a MultiRow grid from AddOrRemoveColumnTemplate and lets two buttons add or remove one
' column at a time. Each click edits the grid's current template in place, changing the first
' column-header section and the row section together so header and data cells stay paired by
' index. It then widens or narrows the template by 100 and assigns it back to the grid, restoring
' the current cell where possible. The buttons are enabled or disabled so the row keeps between 1
' and 11 cells.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Data
Public Class AddOrRemoveColumnUserControl
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub AddOrRemoveColumnUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gcMultiRow1.Template = New AddOrRemoveColumnTemplate()
        ' Keeps the row header cell in place when scrolling sideways; the transparent, style-less
        ' freeze line draws no visible divider.
        gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        gcMultiRow1.FreezeLines = New FreezeLines( _
            New Line(LineStyle.None, Color.Transparent))
        Me.gcMultiRow1.RowCount = 20
        Dim [row] As Integer
        ' The loop stops at 18, so row index 19 gets no values.
        For [row] = 0 To 18
            Dim [col] As Integer
            ' Starts at 1 to skip cell 0, and labels are 1-based: row 0, col 1 shows "(1, 2)".
            For [col] = 1 To DirectCast(gcMultiRow1.Template.Row, Section).Cells.Count - 1
                gcMultiRow1.SetValue([row], [col], _
                     String.Format("({0}, {1})", [row] + 1, [col] + 1))
            Next [col]
        Next [row]
        gcMultiRow1.RestoreValue = True
    End Sub

    Private Sub addButton_Click(ByVal sender As Object, _
    ByVal e As EventArgs) Handles addButton.Click

        Dim template As Template = Me.gcMultiRow1.Template
        ' The current row cell count sets both the new column's number and its X position.
        Dim cellCount As Integer = DirectCast(template.Row, Section).Cells.Count

        ' create header cell
        Dim headerCell As New ColumnHeaderCell()
        headerCell.Name = "columnHeaderCell" + cellCount.ToString()
        headerCell.Value = "Column" + cellCount.ToString()
        headerCell.Style.TextAlign = MultiRowContentAlignment.MiddleCenter
        headerCell.Size = New Size(100, 25)
        ' For example, with 4 cells this gives X = 50 + 3 * 100 = 350, right after the last
        ' 100-wide column that starts at 50.
        headerCell.Location = New Point(50 + (cellCount - 1) * 100, 0)
        DirectCast(template.ColumnHeaders(0), Section). _
            Cells.Add(headerCell)

        ' create cell
        Dim cell As New TextBoxCell()
        cell.Name = "textBoxCell" + cellCount.ToString()
        cell.Size = New Size(100, 21)
        cell.Location = New Point(50 + (cellCount - 1) * 100, 0)
        ' The data cell uses the same X as its header cell so the two line up.
        DirectCast(template.Row, Section).Cells.Add(cell)

        template.Width += 100
        ' The current cell is saved before the template is reassigned and set again afterwards, so
        ' the selection stays where it was.
        Dim currentCellPosition As CellPosition = _
             Me.gcMultiRow1.CurrentCellPosition
        Me.gcMultiRow1.Template = template
        Me.gcMultiRow1.CurrentCellPosition = currentCellPosition
        If DirectCast(template.Row, Section). _
            Cells.Count > 1 Then
            removeButton.Enabled = True
        End If
        If DirectCast(template.Row, Section). _
            Cells.Count >= 11 Then
            addButton.Enabled = False
        End If
    End Sub

    Private Sub removeButton_Click(ByVal sender As Object, _
     ByVal e As EventArgs) Handles removeButton.Click

        Dim template As Template = Me.gcMultiRow1.Template

        ' The header index comes from the row's count before the row cell is removed, which
        ' assumes both sections hold the same number of cells.
        DirectCast(template.ColumnHeaders(0), Section). _
             Cells.RemoveAt(DirectCast(template.Row, Section). _
             Cells.Count - 1)

        DirectCast(template.Row, Section). _
             Cells.RemoveAt(DirectCast(template.Row, Section). _
             Cells.Count - 1)
        template.Width -= 100
        Dim currentCellPosition As CellPosition = _
            Me.gcMultiRow1.CurrentCellPosition

        Me.gcMultiRow1.Template = template
        ' Restores the saved cell only if its index still exists; for example, index 4 with 4
        ' cells left is skipped.
        If currentCellPosition.CellIndex < _
             DirectCast(Me.gcMultiRow1.Template.Row, Section).Cells.Count Then
            Me.gcMultiRow1.CurrentCellPosition = currentCellPosition
        End If

        If DirectCast(template.Row, Section).Cells.Count <= 1 Then
            removeButton.Enabled = False
        End If
        If DirectCast(template.Row, Section).Cells.Count < 11 Then
            addButton.Enabled = True
        End If

    End Sub
End Class
End Namespace
