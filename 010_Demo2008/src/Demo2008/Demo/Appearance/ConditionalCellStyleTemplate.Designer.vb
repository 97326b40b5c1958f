Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
<Global.System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class ConditionalCellStyleTemplate
  Inherits GrapeCity.Win.MultiRow.Template

  'コンポーネント デザイナで必要です。
  Private components As System.ComponentModel.IContainer = Nothing

  ''' <summary> 
  ''' 使用されているリソースをすべてクリーンアップします。
  ''' </summary> 
  ''' <param name="disposing">マネージ リソースが破棄される場合は true、破棄されない場合は false です。</param>
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso (Not components Is Nothing) Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
  Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
  Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
  Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
  Private comboBoxCell1 As GrapeCity.Win.MultiRow.ComboBoxCell
  Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
  Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
  Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
  Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
  Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
  Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell

  '補足：以下のプロシージャはコンポーネント デザイナで必要です。
  'コンポーネント デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。 
  Private Sub InitializeComponent()
    Dim dataGridViewCellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim dataGridViewCellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
    Dim dataGridViewCellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Dim border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
    Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
    Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell
    Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
    Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
    Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
    Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
    Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
    Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.comboBoxCell1 = New GrapeCity.Win.MultiRow.ComboBoxCell
    Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell
    '
    'Row
    '
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.comboBoxCell1)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell1)
    Me.Row.Height = 21
    '
    'columnHeaderSection1
    '
    CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
    CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
    CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
    CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
    CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
    CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 25
    Me.columnHeaderSection1.Name = "columnHeaderSection1"
    '
    'cornerHeaderCell1
    '
    Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
    Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
    Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
    dataGridViewCellStyle1.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.cornerHeaderCell1.Style = dataGridViewCellStyle1
    Me.cornerHeaderCell1.TabIndex = 0
    Me.cornerHeaderCell1.UseVisualStyleBackColor = False
    '
    'columnHeaderCell1
    '
    Me.columnHeaderCell1.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
    Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
    Me.columnHeaderCell1.Name = "columnHeaderCell1"
    Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
    dataGridViewCellStyle2.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.columnHeaderCell1.Style = dataGridViewCellStyle2
    Me.columnHeaderCell1.TabIndex = 1
    Me.columnHeaderCell1.UseVisualStyleBackColor = False
    Me.columnHeaderCell1.Value = "UserName"
    '
    'columnHeaderCell2
    '
    Me.columnHeaderCell2.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
    Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
    Me.columnHeaderCell2.Name = "columnHeaderCell2"
    Me.columnHeaderCell2.Size = New System.Drawing.Size(120, 25)
    dataGridViewCellStyle3.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.columnHeaderCell2.Style = dataGridViewCellStyle3
    Me.columnHeaderCell2.TabIndex = 2
    Me.columnHeaderCell2.UseVisualStyleBackColor = False
    Me.columnHeaderCell2.Value = "Initials"
    '
    'columnHeaderCell3
    '
    Me.columnHeaderCell3.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
    Me.columnHeaderCell3.Location = New System.Drawing.Point(270, 0)
    Me.columnHeaderCell3.Name = "columnHeaderCell3"
    Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
    dataGridViewCellStyle4.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.columnHeaderCell3.Style = dataGridViewCellStyle4
    Me.columnHeaderCell3.TabIndex = 3
    Me.columnHeaderCell3.UseVisualStyleBackColor = False
    Me.columnHeaderCell3.Value = "Gender"
    '
    'columnHeaderCell4
    '
    Me.columnHeaderCell4.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
    Me.columnHeaderCell4.Location = New System.Drawing.Point(370, 0)
    Me.columnHeaderCell4.Name = "columnHeaderCell4"
    Me.columnHeaderCell4.Size = New System.Drawing.Size(110, 25)
    dataGridViewCellStyle5.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.columnHeaderCell4.Style = dataGridViewCellStyle5
    Me.columnHeaderCell4.TabIndex = 4
    Me.columnHeaderCell4.UseVisualStyleBackColor = False
    Me.columnHeaderCell4.Value = "EmployedDate"
    '
    'rowHeaderCell1
    '
    Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
    Me.rowHeaderCell1.Name = "rowHeaderCell1"
    Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
    dataGridViewCellStyle6.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.rowHeaderCell1.Style = dataGridViewCellStyle6
    Me.rowHeaderCell1.TabIndex = 0
    Me.rowHeaderCell1.ValueFormat = "%1%"
    '
    'textBoxCell1
    '
    Me.textBoxCell1.DataField = "UserName"
    Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
    Me.textBoxCell1.Name = "textBoxCell1"
    Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
    Me.textBoxCell1.TabIndex = 1
    '
    'textBoxCell2
    '
    Me.textBoxCell2.DataField = "Initials"
    Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
    Me.textBoxCell2.Name = "textBoxCell2"
    Me.textBoxCell2.Size = New System.Drawing.Size(120, 21)
    Me.textBoxCell2.TabIndex = 2
    '
    'comboBoxCell1
    '
    Me.comboBoxCell1.DataField = "Gender"
    Me.comboBoxCell1.Items.AddRange(New Object() {"F", "M"})
    Me.comboBoxCell1.Location = New System.Drawing.Point(270, 0)
    Me.comboBoxCell1.Name = "comboBoxCell1"
    Me.comboBoxCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.[True]
    Me.comboBoxCell1.Size = New System.Drawing.Size(100, 21)
    Me.comboBoxCell1.TabIndex = 3
    '
    'dateTimePickerCell1
    '
    Me.dateTimePickerCell1.DataField = "EmployedDate"
    Me.dateTimePickerCell1.Location = New System.Drawing.Point(370, 0)
    Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
    Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.[True]
    Me.dateTimePickerCell1.Size = New System.Drawing.Size(110, 21)
    dataGridViewCellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
    dataGridViewCellStyle7.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    Me.dateTimePickerCell1.Style = dataGridViewCellStyle7
    Me.dateTimePickerCell1.TabIndex = 4
    '
    'columnHeaderSectionCollection1
    '
    Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
    '
    'ColumnHeadersDefaultHeaderCellStyle
    '
    dataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
    dataGridViewCellStyle8.Border = border1
    dataGridViewCellStyle8.DisabledBackColor = System.Drawing.SystemColors.Control
    dataGridViewCellStyle8.DisabledForeColor = System.Drawing.SystemColors.GrayText
    dataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    dataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
    dataGridViewCellStyle8.Format = ""
    dataGridViewCellStyle8.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
    dataGridViewCellStyle8.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.FromColor
    dataGridViewCellStyle8.ImageAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    dataGridViewCellStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
    dataGridViewCellStyle8.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Reading
    dataGridViewCellStyle8.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
    dataGridViewCellStyle8.Margin = New System.Windows.Forms.Padding(0)
    dataGridViewCellStyle8.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    dataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0)
    dataGridViewCellStyle8.PatternColor = System.Drawing.SystemColors.WindowText
    dataGridViewCellStyle8.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
    dataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
    dataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    dataGridViewCellStyle8.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
    dataGridViewCellStyle8.TextAlign = CType(16, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    dataGridViewCellStyle8.TextAngle = 0.0!
    dataGridViewCellStyle8.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
    dataGridViewCellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.TextBeforeImage
    dataGridViewCellStyle8.TextIndent = 0
    dataGridViewCellStyle8.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
    dataGridViewCellStyle8.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
    dataGridViewCellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    Me.ColumnHeadersDefaultHeaderCellStyle = dataGridViewCellStyle8
    '
    'RowsDefaultHeaderCellStyle
    '
    dataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
    dataGridViewCellStyle9.Border = border2
    dataGridViewCellStyle9.DisabledBackColor = System.Drawing.SystemColors.Control
    dataGridViewCellStyle9.DisabledForeColor = System.Drawing.SystemColors.GrayText
    dataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    dataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
    dataGridViewCellStyle9.Format = ""
    dataGridViewCellStyle9.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
    dataGridViewCellStyle9.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.FromColor
    dataGridViewCellStyle9.ImageAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    dataGridViewCellStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
    dataGridViewCellStyle9.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Reading
    dataGridViewCellStyle9.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
    dataGridViewCellStyle9.Margin = New System.Windows.Forms.Padding(0)
    dataGridViewCellStyle9.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    dataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0)
    dataGridViewCellStyle9.PatternColor = System.Drawing.SystemColors.WindowText
    dataGridViewCellStyle9.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
    dataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
    dataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    dataGridViewCellStyle9.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
    dataGridViewCellStyle9.TextAlign = CType(16, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
    dataGridViewCellStyle9.TextAngle = 0.0!
    dataGridViewCellStyle9.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
    dataGridViewCellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.TextBeforeImage
    dataGridViewCellStyle9.TextIndent = 0
    dataGridViewCellStyle9.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
    dataGridViewCellStyle9.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
    dataGridViewCellStyle9.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    Me.RowsDefaultHeaderCellStyle = dataGridViewCellStyle9
    '
    'ConditionalCellStyleTemplate
    '
    Me.Width = 480

  End Sub

  Public Sub New()
    InitializeComponent()
  End Sub
End Class
End Namespace
