Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
Public Class NewRowCellStyleUserControl
    Inherits DemoBaseUserControl

    ''' <summary>
    ''' Initializes a new instance of the <see cref="NewRowCellStyleUserControl"/> class.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub NewRowCellStyleUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rowTemplate As Template = New NewRowCellStyleTemplate()
        'Create a dynamic cell style object
        Dim conditionalStyle As New DynamicCellStyle()
        'Set ConditionHandler method for the dynamic cell style
        conditionalStyle.ConditionHandler = New DynamicCellStyleConditionHandler(AddressOf MyCondition)
        'Set the default cell style of all cells in row section to the dynamic cell style
        rowTemplate.Row.DefaultCellStyle = conditionalStyle

        gcMultiRow1.Template = rowTemplate
        gcMultiRow1.DataSource = CombinationsBindingSource
        CombinationsTableAdapter.Fill(sampleDataSet.Combinations)

    End Sub

    ''' <summary>
    ''' Set individual cell styles
    ''' </summary>
    ''' <param name="context">A <see cref="DynamicCellStyleContext"/> object. This parameter must be set by Framework.</param>
    ''' <returns>The cell style object</returns>
    Public Function MyCondition(ByVal context As DynamicCellStyleContext) As CellStyle
        Dim cs As CellStyle
        ' White is used for every cell not matched below, including cells outside the row section.
        Dim cellColor As Color = Color.White
        '// This condition is checked for each cell in the row section template.
        '// Color will change if cell is in last or 2nd last row (new-row, sub-new-row).
        '// For the 2nd last new-row cell, change color only if it is current cell in edit mode

        '//  Only for cell in Row section
        If (context.CellScope = CellScope.Row) Then

            '//  If cell in new-row (last row), change background color to yellow
            If (context.RowIndex = context.GcMultiRow.RowCount - 1) Then
                ' Assumes the new row is last; with RowCount 5, row 4 is yellow and rows 0 to 3
                ' stay white.
                cellColor = Color.FromArgb(255, 255, 0)
            End If

            '//  If cell in sub-new-row (2nd last row) AND it is in edit-mode, change
            '//     background color
            If (context.RowIndex = context.GcMultiRow.RowCount - 2) AndAlso (context.GcMultiRow.IsCurrentCellInEditMode = True) Then

                '//  Apply edit-control style only if current cell is in this row.
                If (context.RowIndex = context.GcMultiRow.CurrentCellPosition.RowIndex) Then

                    cellColor = Color.FromArgb(255, 255, 0)
                    ' The editor and its panel are painted to match the row's highlight colour.
                    If (context.GcMultiRow.EditingControl IsNot Nothing) Then
                        context.GcMultiRow.EditingControl.BackColor = cellColor
                        context.GcMultiRow.EditingPanel.BackColor = cellColor
                    End If
                End If
            End If
        End If

        ' The handler runs for each cell, and each call returns a fresh style, so no shared
        ' instance is changed.
        cs = New CellStyle()
        cs.BackColor = cellColor
        Return cs
    End Function

End Class
End Namespace
