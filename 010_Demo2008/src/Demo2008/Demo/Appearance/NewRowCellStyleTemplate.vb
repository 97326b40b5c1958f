' Builds a MultiRow template: a 25-pixel header of a corner cell and three column headers above a
' 21-pixel row of a row header, two text boxes and a numeric up-down cell bound to Display,
' Description and Value, all created and styled in InitializeComponent from the constructor.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
<System.ComponentModel.ToolboxItem(True)>
Public NotInheritable Class NewRowCellStyleTemplate
    Inherits Template

    ''' <summary> 
    ''' 必要なデザイナー変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary> 
    ''' 使用されているすべてのリソースをクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is true; the base class is disposed either
        ' way.
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary> 
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    ''' コード エディターで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Dim columnHeadercellstyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim columnHeaderCellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim columnHeaderCellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim columnHeaderCellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim rowHeaderCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim columnHeadersDefaultStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim columnHeadersDefaultHeaderBorder As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim rowsDefaultStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim rowsDefaultHeaderBorder As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.numericUpDownCell1)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        columnHeadercellstyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = columnHeadercellstyle1
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
        columnHeaderCellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = columnHeaderCellStyle2
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Display"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(150, 25)
        columnHeaderCellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = columnHeaderCellStyle3
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Description"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(300, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
        columnHeaderCellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = columnHeaderCellStyle4
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Value"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        rowHeaderCellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = rowHeaderCellStyle
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "Display"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell1.TabIndex = 1
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Description"
        Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(150, 21)
        Me.textBoxCell2.TabIndex = 2
        '
        'numericUpDownCell1
        '
        Me.numericUpDownCell1.DataField = "Value"
        Me.numericUpDownCell1.Location = New System.Drawing.Point(300, 0)
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.ShowSpinButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.numericUpDownCell1.Size = New System.Drawing.Size(100, 21)
        Me.numericUpDownCell1.TabIndex = 3
        '
        'NewRowCellStyleTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        columnHeadersDefaultStyle.BackColor = System.Drawing.SystemColors.Control
        columnHeadersDefaultStyle.Border = columnHeadersDefaultHeaderBorder
        columnHeadersDefaultStyle.DisabledBackColor = System.Drawing.SystemColors.Control
        columnHeadersDefaultStyle.DisabledForeColor = System.Drawing.SystemColors.GrayText
        columnHeadersDefaultStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        columnHeadersDefaultStyle.ForeColor = System.Drawing.SystemColors.WindowText
        columnHeadersDefaultStyle.Format = ""
        columnHeadersDefaultStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        columnHeadersDefaultStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.[Default]
        columnHeadersDefaultStyle.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        columnHeadersDefaultStyle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        columnHeadersDefaultStyle.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.[Default]
        columnHeadersDefaultStyle.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Both
        columnHeadersDefaultStyle.Margin = New System.Windows.Forms.Padding(0)
        columnHeadersDefaultStyle.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        columnHeadersDefaultStyle.Padding = New System.Windows.Forms.Padding(0)
        columnHeadersDefaultStyle.PatternColor = System.Drawing.SystemColors.WindowText
        columnHeadersDefaultStyle.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        columnHeadersDefaultStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        columnHeadersDefaultStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        columnHeadersDefaultStyle.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Both
        columnHeadersDefaultStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        columnHeadersDefaultStyle.TextAngle = 0!
        columnHeadersDefaultStyle.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        columnHeadersDefaultStyle.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        columnHeadersDefaultStyle.TextIndent = 0
        columnHeadersDefaultStyle.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        columnHeadersDefaultStyle.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        columnHeadersDefaultStyle.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = columnHeadersDefaultStyle
        rowsDefaultStyle.BackColor = System.Drawing.SystemColors.Control
        rowsDefaultStyle.Border = rowsDefaultHeaderBorder
        rowsDefaultStyle.DisabledBackColor = System.Drawing.SystemColors.Control
        rowsDefaultStyle.DisabledForeColor = System.Drawing.SystemColors.GrayText
        rowsDefaultStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        rowsDefaultStyle.ForeColor = System.Drawing.SystemColors.WindowText
        rowsDefaultStyle.Format = ""
        rowsDefaultStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        rowsDefaultStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.[Default]
        rowsDefaultStyle.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        rowsDefaultStyle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        rowsDefaultStyle.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.[Default]
        rowsDefaultStyle.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Both
        rowsDefaultStyle.Margin = New System.Windows.Forms.Padding(0)
        rowsDefaultStyle.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        rowsDefaultStyle.Padding = New System.Windows.Forms.Padding(0)
        rowsDefaultStyle.PatternColor = System.Drawing.SystemColors.WindowText
        rowsDefaultStyle.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        rowsDefaultStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        rowsDefaultStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        rowsDefaultStyle.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Both
        rowsDefaultStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        rowsDefaultStyle.TextAngle = 0!
        rowsDefaultStyle.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        rowsDefaultStyle.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        rowsDefaultStyle.TextIndent = 0
        rowsDefaultStyle.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        rowsDefaultStyle.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        rowsDefaultStyle.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = rowsDefaultStyle
        Me.Width = 400

    End Sub

    Private columnHeaderSection1 As ColumnHeaderSection
    Private cornerHeaderCell1 As CornerHeaderCell
    Private columnHeaderCell1 As ColumnHeaderCell
    Private columnHeaderCell2 As ColumnHeaderCell
    Private columnHeaderCell3 As ColumnHeaderCell
    Private rowHeaderCell1 As RowHeaderCell
    Private textBoxCell1 As TextBoxCell
    Private textBoxCell2 As TextBoxCell
    Private numericUpDownCell1 As NumericUpDownCell
End Class
End Namespace
