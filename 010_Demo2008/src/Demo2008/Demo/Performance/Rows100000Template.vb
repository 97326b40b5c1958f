' Builds a MultiRow template with one 25-pixel row: a 45-pixel row header plus five 120-pixel data
' cells (two text boxes, numeric up-down, date picker, check box). A column header section puts
' captions at the same x offsets, so the width is 45 + 5 × 120 = 645. Data cells bind to source
' columns by DataField name.
Namespace Demo2008.Demo.Performance
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class Rows100000Template
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'Template はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is freed only on an explicit Dispose; a finalizer call (disposing
        ' False) skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Dim headerCellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim headerCellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim headerCellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim headerCellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim headerCellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim headerCellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.checkBoxCell1 = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.numericUpDownCell1)
        Me.Row.Cells.Add(Me.dateTimePickerCell1)
        Me.Row.Cells.Add(Me.checkBoxCell1)
        Me.Row.Height = 25
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell5)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(45, 25)
        headerCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = headerCellStyle1
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(45, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(120, 25)
        headerCellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = headerCellStyle2
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Text1"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(165, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(120, 25)
        headerCellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = headerCellStyle3
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Text2"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(285, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(120, 25)
        headerCellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = headerCellStyle4
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Number"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.Location = New System.Drawing.Point(405, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(120, 25)
        headerCellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = headerCellStyle5
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.Value = "Date"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.Location = New System.Drawing.Point(525, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(120, 25)
        headerCellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = headerCellStyle6
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.Value = "Bool"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(45, 25)
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = cellStyle1
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = ""
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Text2"
        Me.textBoxCell2.Location = New System.Drawing.Point(165, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(120, 25)
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell2.Style = cellStyle2
        Me.textBoxCell2.TabIndex = 2
        '
        'dateTimePickerCell1
        '
        Me.dateTimePickerCell1.DataField = "Date"
        Me.dateTimePickerCell1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dateTimePickerCell1.Location = New System.Drawing.Point(405, 0)
        Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
        Me.dateTimePickerCell1.Size = New System.Drawing.Size(120, 25)
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.dateTimePickerCell1.Style = cellStyle3
        Me.dateTimePickerCell1.TabIndex = 4
        '
        'checkBoxCell1
        '
        Me.checkBoxCell1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkBoxCell1.DataField = "Boolean"
        Me.checkBoxCell1.Location = New System.Drawing.Point(525, 0)
        Me.checkBoxCell1.Name = "checkBoxCell1"
        Me.checkBoxCell1.Size = New System.Drawing.Size(120, 25)
        cellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.checkBoxCell1.Style = cellStyle4
        Me.checkBoxCell1.TabIndex = 5
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "Text1"
        Me.textBoxCell1.Location = New System.Drawing.Point(45, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(120, 25)
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell1.Style = cellStyle5
        Me.textBoxCell1.TabIndex = 1
        '
        'numericUpDownCell1
        '
        Me.numericUpDownCell1.DataField = "Number"
        Me.numericUpDownCell1.Location = New System.Drawing.Point(285, 0)
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.Size = New System.Drawing.Size(120, 25)
        cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.numericUpDownCell1.Style = cellStyle6
        Me.numericUpDownCell1.TabIndex = 3
        '
        'Rows100000Template
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellStyle7.BackColor = System.Drawing.SystemColors.Control
        cellStyle7.Border = border1
        cellStyle7.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle7.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle7.Format = ""
        cellStyle7.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellStyle7.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellStyle7.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle7.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellStyle7.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellStyle7.Margin = New System.Windows.Forms.Padding(0)
        cellStyle7.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle7.Padding = New System.Windows.Forms.Padding(0)
        cellStyle7.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle7.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle7.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle7.TextAngle = 0.0!
        cellStyle7.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellStyle7.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        cellStyle7.TextIndent = 0
        cellStyle7.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle7.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle7.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle7
        cellStyle8.BackColor = System.Drawing.SystemColors.Control
        cellStyle8.Border = border2
        cellStyle8.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle8.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle8.Format = ""
        cellStyle8.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellStyle8.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle8.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellStyle8.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellStyle8.Margin = New System.Windows.Forms.Padding(0)
        cellStyle8.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle8.Padding = New System.Windows.Forms.Padding(0)
        cellStyle8.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle8.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle8.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle8.TextAngle = 0.0!
        cellStyle8.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellStyle8.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        cellStyle8.TextIndent = 0
        cellStyle8.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle8.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle8.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.RowsDefaultHeaderCellStyle = cellStyle8
        Me.Width = 645

    End Sub

    ''' <summary>
    ''' Each data cell's Location x matches its header above. The check box binds "Boolean" under
    ''' the caption "Bool".
    ''' </summary>
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private checkBoxCell1 As GrapeCity.Win.MultiRow.CheckBoxCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell

End Class
End Namespace
