Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
''' <summary>
''' Keeps the row and column headers of the selected cells drawn flat, restoring the previous set
''' each time the selection moves.
''' </summary>
Public Class HighlightCurrentPositionUserControl
    Inherits DemoBaseUserControl

    ''' <summary>
    ''' Keep the cells that need highlight.
    ''' </summary>
    Private _currentCells As New List(Of HeaderCell)()

    ''' <summary>
    ''' Initializes a new instance of the <see cref="HighlightCurrentPositionUserControl"/> class.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub HighlightCurrentPositionUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.gcMultiRow1.Template = New HighlightCurrentPositionTemplate()
        Me.gcMultiRow1.DataSource = Me.EmployeesBindingSource

        ' Keeps the row header column in place during horizontal scrolling; the freeze line is
        ' transparent, so no divider shows.
        Me.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        Me.gcMultiRow1.FreezeLines = New FreezeLines(New Line(LineStyle.Double, Color.Transparent))

        ' With the blank new row turned off, every row shown comes from the Employees table.
        gcMultiRow1.AllowUserToAddRows = False
        EmployeesTableAdapter.Fill(sampleDataSet.Employees)
    End Sub

    ''' <summary>
    ''' Change the header appearance for the current selection.
    ''' </summary>
    ''' <param name="sender">The sender is not used in this event.</param>
    ''' <param name="e">The e is not used in this event.</param>
    Private Sub gcMultiRow1_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gcMultiRow1.SelectionChanged
        ' With no current cell nothing changes, and the previous headers stay highlighted.
        If gcMultiRow1.CurrentCell IsNot Nothing Then

            'Clear the highlight for current selection background.
            ChangeHeaderAppearance(_currentCells, False)
            ' The old headers must be reset before this refill, because the refill clears the list
            ' that holds them.
            If _currentCells IsNot Nothing Then
                'This step will update the highlighted cells collection in current method.
                FillAllCurrentHeaderCells()
            End If

            'Highlight the current selection background.
            ChangeHeaderAppearance(_currentCells, True)

        End If
    End Sub

    ''' <summary>
    ''' Get the horizontal and vertical highlighted headers collection of the selected cells.
    ''' </summary>
    Private Sub FillAllCurrentHeaderCells()
        _currentCells.Clear()

        Dim cells As New List(Of HeaderCell)()

        For Each selectedCell As Cell In gcMultiRow1.SelectedCells
            'Get horizontal and vertical headers of the selected cells.
            cells.AddRange(gcMultiRow1.GetIntersectedHeaderCells(selectedCell.RowIndex, selectedCell.CellIndex, Orientation.Horizontal, MultiRowSelectionMode.Intersect))
            cells.AddRange(gcMultiRow1.GetIntersectedHeaderCells(selectedCell.RowIndex, selectedCell.CellIndex, Orientation.Vertical, MultiRowSelectionMode.Intersect))
        Next

        ' A header shared by several selected cells is returned once per cell; keeping one copy
        ' means each is restyled and repainted once.
        For Each header As HeaderCell In cells
            If Not _currentCells.Contains(header) Then
                _currentCells.Add(header)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Change the header appearance between "System" and "Flat" for isHighLight is false or true.
    ''' </summary>
    ''' <param name="cells">The highlighted header collection </param>
    ''' <param name="isHightLight">The value of isHightLight</param>
    Private Sub ChangeHeaderAppearance(ByVal cells As List(Of HeaderCell), ByVal isHightLight As Boolean)
        If cells IsNot Nothing Then
            For Each item As HeaderCell In cells
                If isHightLight Then
                    item.FlatStyle = FlatStyle.Flat
                Else
                    item.FlatStyle = FlatStyle.System
                End If
                item.Invalidate()
            Next
        End If
    End Sub
End Class
End Namespace
