Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Data
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class SummaryCellTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer = Nothing

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'デザイナで必要です。
    'デザイナを使用して変更できます。コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim MathStatistics1 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder20 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics2 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder21 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics3 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder22 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics4 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder23 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics5 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder24 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim Expression8 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Expression9 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Expression10 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Expression11 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Expression12 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnFooterSection1 = New GrapeCity.Win.MultiRow.ColumnFooterSection()
        Me.summaryCell6 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell7 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell8 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell9 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell10 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.labelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell2 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell3 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell4 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell5 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Cell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.Cell2 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.summaryCell1 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell2 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell3 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell4 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.summaryCell5 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.Cell1)
        Me.Row.Cells.Add(Me.Cell2)
        Me.Row.Cells.Add(Me.summaryCell1)
        Me.Row.Cells.Add(Me.summaryCell2)
        Me.Row.Cells.Add(Me.summaryCell3)
        Me.Row.Cells.Add(Me.summaryCell4)
        Me.Row.Cells.Add(Me.summaryCell5)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell5)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell6)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell7)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(40, 25)
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(40, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell1.Size = New System.Drawing.Size(60, 25)
        Me.columnHeaderCell1.SortCellName = "Cell1"
        Me.columnHeaderCell1.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Cell1"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(100, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell2.Size = New System.Drawing.Size(60, 25)
        Me.columnHeaderCell2.SortCellName = "Cell2"
        Me.columnHeaderCell2.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Cell2"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(160, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell3.Size = New System.Drawing.Size(105, 25)
        Me.columnHeaderCell3.SortCellName = "summaryCell1"
        Me.columnHeaderCell3.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.columnHeaderCell3.Style = CellStyle15
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Cell1+Cell2"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.Location = New System.Drawing.Point(265, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell4.Size = New System.Drawing.Size(105, 25)
        Me.columnHeaderCell4.SortCellName = "summaryCell2"
        Me.columnHeaderCell4.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.columnHeaderCell4.Style = CellStyle16
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.Value = "Cell1-Cell2"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.Location = New System.Drawing.Point(370, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell5.Size = New System.Drawing.Size(105, 25)
        Me.columnHeaderCell5.SortCellName = "summaryCell3"
        Me.columnHeaderCell5.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.columnHeaderCell5.Style = CellStyle17
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.Value = "Cell1×Cell2"
        '
        'columnHeaderCell6
        '
        Me.columnHeaderCell6.Location = New System.Drawing.Point(475, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell6.Size = New System.Drawing.Size(105, 25)
        Me.columnHeaderCell6.SortCellName = "summaryCell4"
        Me.columnHeaderCell6.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.columnHeaderCell6.Style = CellStyle18
        Me.columnHeaderCell6.TabIndex = 6
        Me.columnHeaderCell6.Value = "Cell1/Cell2"
        '
        'columnHeaderCell7
        '
        Me.columnHeaderCell7.Location = New System.Drawing.Point(580, 0)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Cell
        Me.columnHeaderCell7.Size = New System.Drawing.Size(113, 25)
        Me.columnHeaderCell7.SortCellName = "summaryCell5"
        Me.columnHeaderCell7.SortMode = GrapeCity.Win.MultiRow.SortMode.NotSortable
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.columnHeaderCell7.Style = CellStyle19
        Me.columnHeaderCell7.TabIndex = 7
        Me.columnHeaderCell7.Value = "(Cell1+Cell2)×2"
        '
        'columnFooterSection1
        '
        Me.columnFooterSection1.Cells.Add(Me.summaryCell6)
        Me.columnFooterSection1.Cells.Add(Me.summaryCell7)
        Me.columnFooterSection1.Cells.Add(Me.summaryCell8)
        Me.columnFooterSection1.Cells.Add(Me.summaryCell9)
        Me.columnFooterSection1.Cells.Add(Me.summaryCell10)
        Me.columnFooterSection1.Cells.Add(Me.labelCell1)
        Me.columnFooterSection1.Cells.Add(Me.labelCell2)
        Me.columnFooterSection1.Cells.Add(Me.labelCell3)
        Me.columnFooterSection1.Cells.Add(Me.labelCell4)
        Me.columnFooterSection1.Cells.Add(Me.labelCell5)
        Me.columnFooterSection1.Height = 46
        Me.columnFooterSection1.Name = "columnFooterSection1"
        '
        'summaryCell6
        '
        MathStatistics1.CellName = "summaryCell1"
        Me.summaryCell6.Calculation = MathStatistics1
        Me.summaryCell6.Location = New System.Drawing.Point(160, 10)
        Me.summaryCell6.Name = "summaryCell6"
        Me.summaryCell6.Size = New System.Drawing.Size(103, 33)
        RoundedBorder20.AllCornerRadius = 0.2!
        RoundedBorder20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Black)
        CellStyle33.Border = RoundedBorder20
        CellStyle33.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle33.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        CellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell6.Style = CellStyle33
        Me.summaryCell6.TabIndex = 0
        '
        'summaryCell7
        '
        MathStatistics2.CellName = "summaryCell3"
        MathStatistics2.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Average
        Me.summaryCell7.Calculation = MathStatistics2
        Me.summaryCell7.Location = New System.Drawing.Point(371, 10)
        Me.summaryCell7.Name = "summaryCell7"
        Me.summaryCell7.Size = New System.Drawing.Size(102, 33)
        RoundedBorder21.AllCornerRadius = 0.2!
        RoundedBorder21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Black)
        CellStyle34.Border = RoundedBorder21
        CellStyle34.Format = "N3"
        CellStyle34.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle34.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell7.Style = CellStyle34
        Me.summaryCell7.TabIndex = 2
        '
        'summaryCell8
        '
        MathStatistics3.CellName = "summaryCell2"
        MathStatistics3.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Count
        Me.summaryCell8.Calculation = MathStatistics3
        Me.summaryCell8.Location = New System.Drawing.Point(266, 10)
        Me.summaryCell8.Name = "summaryCell8"
        Me.summaryCell8.Size = New System.Drawing.Size(102, 33)
        RoundedBorder22.AllCornerRadius = 0.2!
        RoundedBorder22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Black)
        CellStyle35.Border = RoundedBorder22
        CellStyle35.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle35.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        CellStyle35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell8.Style = CellStyle35
        Me.summaryCell8.TabIndex = 1
        '
        'summaryCell9
        '
        MathStatistics4.CellName = "summaryCell4"
        MathStatistics4.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Min
        Me.summaryCell9.Calculation = MathStatistics4
        Me.summaryCell9.Location = New System.Drawing.Point(476, 10)
        Me.summaryCell9.Name = "summaryCell9"
        Me.summaryCell9.Size = New System.Drawing.Size(102, 33)
        RoundedBorder23.AllCornerRadius = 0.2!
        RoundedBorder23.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Black)
        CellStyle36.Border = RoundedBorder23
        CellStyle36.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle36.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell9.Style = CellStyle36
        Me.summaryCell9.TabIndex = 3
        '
        'summaryCell10
        '
        MathStatistics5.CellName = "summaryCell5"
        MathStatistics5.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Max
        Me.summaryCell10.Calculation = MathStatistics5
        Me.summaryCell10.Location = New System.Drawing.Point(581, 10)
        Me.summaryCell10.Name = "summaryCell10"
        Me.summaryCell10.Size = New System.Drawing.Size(112, 33)
        RoundedBorder24.AllCornerRadius = 0.2!
        RoundedBorder24.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Black)
        CellStyle37.Border = RoundedBorder24
        CellStyle37.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle37.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell10.Style = CellStyle37
        Me.summaryCell10.TabIndex = 4
        '
        'labelCell1
        '
        Me.labelCell1.Location = New System.Drawing.Point(166, 1)
        Me.labelCell1.Name = "labelCell1"
        Me.labelCell1.Size = New System.Drawing.Size(29, 17)
        CellStyle38.BackColor = System.Drawing.SystemColors.Control
        CellStyle38.Border = Border19
        CellStyle38.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell1.Style = CellStyle38
        Me.labelCell1.TabIndex = 5
        Me.labelCell1.Value = "Sum"
        '
        'labelCell2
        '
        Me.labelCell2.Location = New System.Drawing.Point(271, 1)
        Me.labelCell2.Name = "labelCell2"
        Me.labelCell2.Size = New System.Drawing.Size(34, 17)
        CellStyle39.BackColor = System.Drawing.SystemColors.Control
        CellStyle39.Border = Border25
        CellStyle39.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell2.Style = CellStyle39
        Me.labelCell2.TabIndex = 6
        Me.labelCell2.Value = "Count"
        '
        'labelCell3
        '
        Me.labelCell3.Location = New System.Drawing.Point(376, 1)
        Me.labelCell3.Name = "labelCell3"
        Me.labelCell3.Size = New System.Drawing.Size(48, 17)
        CellStyle40.BackColor = System.Drawing.SystemColors.Control
        CellStyle40.Border = Border26
        CellStyle40.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell3.Style = CellStyle40
        Me.labelCell3.TabIndex = 7
        Me.labelCell3.Value = "Average"
        '
        'labelCell4
        '
        Me.labelCell4.Location = New System.Drawing.Point(481, 1)
        Me.labelCell4.Name = "labelCell4"
        Me.labelCell4.Size = New System.Drawing.Size(30, 17)
        CellStyle41.BackColor = System.Drawing.SystemColors.Control
        CellStyle41.Border = Border27
        CellStyle41.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell4.Style = CellStyle41
        Me.labelCell4.TabIndex = 8
        Me.labelCell4.Value = "Min"
        '
        'labelCell5
        '
        Me.labelCell5.Location = New System.Drawing.Point(586, 1)
        Me.labelCell5.Name = "labelCell5"
        Me.labelCell5.Size = New System.Drawing.Size(33, 17)
        CellStyle43.BackColor = System.Drawing.SystemColors.Control
        CellStyle43.Border = Border28
        CellStyle43.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell5.Style = CellStyle43
        Me.labelCell5.TabIndex = 9
        Me.labelCell5.Value = "Max"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(40, 21)
        Me.rowHeaderCell1.TabIndex = 0
        '
        'Cell1
        '
        Me.Cell1.Location = New System.Drawing.Point(40, 0)
        Me.Cell1.Name = "Cell1"
        Me.Cell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
        Me.Cell1.Size = New System.Drawing.Size(60, 21)
        Me.Cell1.TabIndex = 1
        '
        'Cell2
        '
        Me.Cell2.Location = New System.Drawing.Point(100, 0)
        Me.Cell2.Name = "Cell2"
        Me.Cell2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
        Me.Cell2.Size = New System.Drawing.Size(60, 21)
        Me.Cell2.TabIndex = 2
        '
        'summaryCell1
        '
        Expression8.ExpressionString = "Cell1+Cell2"
        Me.summaryCell1.Calculation = Expression8
        Me.summaryCell1.Location = New System.Drawing.Point(160, 0)
        Me.summaryCell1.Name = "summaryCell1"
        Me.summaryCell1.Size = New System.Drawing.Size(105, 21)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        CellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell1.Style = CellStyle20
        Me.summaryCell1.TabIndex = 3
        Me.summaryCell1.ToolTipText = "Cell1+Cell2"
        '
        'summaryCell2
        '
        Expression9.ExpressionString = "Cell1-Cell2"
        Me.summaryCell2.Calculation = Expression9
        Me.summaryCell2.Location = New System.Drawing.Point(265, 0)
        Me.summaryCell2.Name = "summaryCell2"
        Me.summaryCell2.Size = New System.Drawing.Size(105, 21)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell2.Style = CellStyle21
        Me.summaryCell2.TabIndex = 4
        Me.summaryCell2.ToolTipText = "Cell1 - Cell2"
        '
        'summaryCell3
        '
        Expression10.ExpressionString = "Cell1 * Cell2"
        Me.summaryCell3.Calculation = Expression10
        Me.summaryCell3.Location = New System.Drawing.Point(370, 0)
        Me.summaryCell3.Name = "summaryCell3"
        Me.summaryCell3.Size = New System.Drawing.Size(105, 21)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell3.Style = CellStyle22
        Me.summaryCell3.TabIndex = 5
        Me.summaryCell3.ToolTipText = "Cell1 * Cell2"
        '
        'summaryCell4
        '
        Expression11.ExpressionString = "Cell1 / Cell2"
        Me.summaryCell4.Calculation = Expression11
        Me.summaryCell4.Location = New System.Drawing.Point(475, 0)
        Me.summaryCell4.Name = "summaryCell4"
        Me.summaryCell4.Size = New System.Drawing.Size(105, 21)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        CellStyle23.Format = "N2"
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell4.Style = CellStyle23
        Me.summaryCell4.TabIndex = 6
        Me.summaryCell4.ToolTipText = "Cell1 / Cell2"
        '
        'summaryCell5
        '
        Expression12.ExpressionString = "(Cell1+Cell2)*2"
        Me.summaryCell5.Calculation = Expression12
        Me.summaryCell5.Location = New System.Drawing.Point(580, 0)
        Me.summaryCell5.Name = "summaryCell5"
        Me.summaryCell5.Size = New System.Drawing.Size(113, 21)
        CellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.summaryCell5.Style = CellStyle24
        Me.summaryCell5.TabIndex = 7
        Me.summaryCell5.ToolTipText = "(Cell1+Cell2)*2"
        '
        'SummaryCellTemplate
        '
        Me.ColumnFooters.AddRange(New GrapeCity.Win.MultiRow.ColumnFooterSection() {Me.columnFooterSection1})
        CellStyle44.BackColor = System.Drawing.SystemColors.Control
        CellStyle44.Border = Border18
        CellStyle44.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle44.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle44.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle44.Format = ""
        CellStyle44.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle44.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        CellStyle44.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle44.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Auto
        CellStyle44.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Center
        CellStyle44.Margin = New System.Windows.Forms.Padding(0)
        CellStyle44.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle44.Padding = New System.Windows.Forms.Padding(0)
        CellStyle44.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle44.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotDefined
        CellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle44.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Left
        CellStyle44.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle44.TextAngle = 0.0!
        CellStyle44.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle44.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle44.TextIndent = 0
        CellStyle44.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[Default]
        CellStyle44.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[Default]
        CellStyle44.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnFootersDefaultHeaderCellStyle = CellStyle44
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle46.BackColor = System.Drawing.SystemColors.Control
        CellStyle46.Border = Border29
        CellStyle46.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle46.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle46.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle46.Format = ""
        CellStyle46.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle46.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        CellStyle46.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle46.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Auto
        CellStyle46.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Center
        CellStyle46.Margin = New System.Windows.Forms.Padding(0)
        CellStyle46.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle46.Padding = New System.Windows.Forms.Padding(0)
        CellStyle46.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle46.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotDefined
        CellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle46.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Left
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle46.TextAngle = 0.0!
        CellStyle46.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle46.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle46.TextIndent = 0
        CellStyle46.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[Default]
        CellStyle46.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[Default]
        CellStyle46.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle46
        CellStyle47.BackColor = System.Drawing.SystemColors.Control
        CellStyle47.Border = Border30
        CellStyle47.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle47.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle47.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle47.Format = ""
        CellStyle47.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle47.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        CellStyle47.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle47.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Auto
        CellStyle47.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Center
        CellStyle47.Margin = New System.Windows.Forms.Padding(0)
        CellStyle47.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle47.Padding = New System.Windows.Forms.Padding(0)
        CellStyle47.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle47.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotDefined
        CellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle47.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Left
        CellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle47.TextAngle = 0.0!
        CellStyle47.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle47.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle47.TextIndent = 0
        CellStyle47.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[Default]
        CellStyle47.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[Default]
        CellStyle47.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultHeaderCellStyle = CellStyle47
        Me.Width = 693

    End Sub
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Cell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents Cell2 As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents summaryCell1 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell2 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell3 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell4 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell5 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Friend WithEvents columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnFooterSection1 As GrapeCity.Win.MultiRow.ColumnFooterSection
    Friend WithEvents summaryCell6 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell7 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell8 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell9 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents summaryCell10 As GrapeCity.Win.MultiRow.SummaryCell
    Friend WithEvents labelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell3 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell4 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell5 As GrapeCity.Win.MultiRow.LabelCell
End Class
End Namespace
