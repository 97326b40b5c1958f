' Builds a MultiRow template whose column header carries a second band of filtering cells, one
' under each caption, and shows it bound to the Mails table on load. Each filtering cell's
' FilteringCellIndex names a data cell by its position in Row.Cells (1 Subject, 2 Importance, 3
' Read, 4 WrittenOn), so the order of the Row.Cells.Add calls must stay in step with those
' indexes.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
	''' <summary>
	''' The header section is 46 high: 25 for the captions plus 21 for the filtering cells at y =
	''' 25, the same height as the data row.
	''' </summary>
	Class FilteringRowTemplate
		Inherits Template
		Public Sub New()
			MyBase.New()
			InitializeComponent()
		End Sub

		Private Sub InitializeComponent()
			Dim cellStyle1 As New CellStyle()
			Dim cellStyle2 As New CellStyle()
			Dim cellStyle3 As New CellStyle()
			Dim cellStyle4 As New CellStyle()
			Dim cellStyle5 As New CellStyle()
			Dim border6 As New Border()
			Dim cellStyle6 As New CellStyle()
			Dim border7 As New Border()
			Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
			Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
			Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
			Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
			Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
			Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
			Me.filteringTextBoxCell1 = New GrapeCity.Win.MultiRow.FilteringTextBoxCell()
			Me.filteringComboBoxCell1 = New FilteringPRIComboBoxCell()
			Me.filteringCheckBoxCell1 = New FilteringCheckBoxCell()
			Me.filteringDateTimeComboBoxCell1 = New FilteringDateTimeComboBoxCell()
			Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
			Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
			Me.checkBoxCell1 = New GrapeCity.Win.MultiRow.CheckBoxCell()
			Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
			Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
			Me.Row.Cells.Add(Me.rowHeaderCell1)
			Me.Row.Cells.Add(Me.textBoxCell1)
			Me.Row.Cells.Add(Me.numericUpDownCell1)
			Me.Row.Cells.Add(Me.checkBoxCell1)
			Me.Row.Cells.Add(Me.dateTimePickerCell1)
			Me.Row.Height = 21
			Me.columnHeaderSection1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
			Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
			Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
			Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
			Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
			Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
			Me.columnHeaderSection1.Cells.Add(Me.filteringTextBoxCell1)
			Me.columnHeaderSection1.Cells.Add(Me.filteringComboBoxCell1)
			Me.columnHeaderSection1.Cells.Add(Me.filteringCheckBoxCell1)
			Me.columnHeaderSection1.Cells.Add(Me.filteringDateTimeComboBoxCell1)
			Me.columnHeaderSection1.Height = 46
			Me.columnHeaderSection1.Name = "columnHeaderSection1"
			Me.columnHeaderSection1.ReadOnly = False
			Me.columnHeaderSection1.Selectable = True
			Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
			Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
			Me.cornerHeaderCell1.Size = New System.Drawing.Size(49, 46)
			Me.cornerHeaderCell1.TabIndex = 0
			Me.columnHeaderCell1.Location = New System.Drawing.Point(49, 0)
			Me.columnHeaderCell1.Name = "columnHeaderCell1"
			Me.columnHeaderCell1.Size = New System.Drawing.Size(154, 25)
			cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
			Me.columnHeaderCell1.Style = cellStyle1
			Me.columnHeaderCell1.TabIndex = 1
			Me.columnHeaderCell1.Value = "Subject"
			Me.columnHeaderCell2.Location = New System.Drawing.Point(203, 0)
			Me.columnHeaderCell2.Name = "columnHeaderCell2"
			Me.columnHeaderCell2.Size = New System.Drawing.Size(85, 25)
			cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
			Me.columnHeaderCell2.Style = cellStyle2
			Me.columnHeaderCell2.TabIndex = 2
			Me.columnHeaderCell2.Value = "Importance"
			Me.columnHeaderCell3.Location = New System.Drawing.Point(288, 0)
			Me.columnHeaderCell3.Name = "columnHeaderCell3"
			Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
			cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
			Me.columnHeaderCell3.Style = cellStyle3
			Me.columnHeaderCell3.TabIndex = 3
			Me.columnHeaderCell3.Value = "Read"
			Me.columnHeaderCell4.Location = New System.Drawing.Point(388, 0)
			Me.columnHeaderCell4.Name = "columnHeaderCell4"
			Me.columnHeaderCell4.Size = New System.Drawing.Size(200, 25)
			cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
			Me.columnHeaderCell4.Style = cellStyle4
			Me.columnHeaderCell4.TabIndex = 4
			Me.columnHeaderCell4.Value = "WrittenOn"
			Me.filteringTextBoxCell1.CustomComparisonOperator = Nothing
			Me.filteringTextBoxCell1.FilteringCellIndex = 1
			Me.filteringTextBoxCell1.Location = New System.Drawing.Point(49, 25)
			Me.filteringTextBoxCell1.Name = "filteringTextBoxCell1"
			Me.filteringTextBoxCell1.Size = New System.Drawing.Size(154, 21)
			Me.filteringTextBoxCell1.TabIndex = 5
			Me.filteringComboBoxCell1.FilteringCellIndex = 2
			Me.filteringComboBoxCell1.Items.AddRange(New Object() {"ShowAll", "0", "1", "2"})
			Me.filteringComboBoxCell1.Location = New System.Drawing.Point(203, 25)
			Me.filteringComboBoxCell1.Name = "filteringComboBoxCell1"
			Me.filteringComboBoxCell1.Size = New System.Drawing.Size(85, 21)
			Me.filteringComboBoxCell1.TabIndex = 6
			Me.filteringComboBoxCell1.Value = "ShowAll"
			Me.filteringCheckBoxCell1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
			Me.filteringCheckBoxCell1.FilteringCellIndex = 3
			Me.filteringCheckBoxCell1.Location = New System.Drawing.Point(288, 25)
			Me.filteringCheckBoxCell1.Name = "filteringCheckBoxCell1"
			Me.filteringCheckBoxCell1.Size = New System.Drawing.Size(100, 21)
			Me.filteringCheckBoxCell1.TabIndex = 7
			Me.filteringCheckBoxCell1.ThreeState = True
			Me.filteringDateTimeComboBoxCell1.FilteringCellIndex = 4
			Me.filteringDateTimeComboBoxCell1.Items.AddRange(New Object() {"ShowAll", "Before 2002-6-5", "2002-6-5 ～ 2002-6-15", "After 2002-6-15"})
			Me.filteringDateTimeComboBoxCell1.Location = New System.Drawing.Point(388, 25)
			Me.filteringDateTimeComboBoxCell1.Name = "filteringDateTimeComboBoxCell1"
			Me.filteringDateTimeComboBoxCell1.Size = New System.Drawing.Size(200, 21)
			Me.filteringDateTimeComboBoxCell1.TabIndex = 8
			Me.filteringDateTimeComboBoxCell1.Value = "ShowAll"
			Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
			Me.rowHeaderCell1.Name = "rowHeaderCell1"
			Me.rowHeaderCell1.Size = New System.Drawing.Size(49, 21)
			Me.rowHeaderCell1.TabIndex = 0
			Me.rowHeaderCell1.ValueFormat = "%1%"
			Me.textBoxCell1.DataField = "Subject"
			Me.textBoxCell1.Location = New System.Drawing.Point(49, 0)
			Me.textBoxCell1.Name = "textBoxCell1"
			Me.textBoxCell1.Size = New System.Drawing.Size(154, 21)
			Me.textBoxCell1.TabIndex = 1
			Me.checkBoxCell1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
			Me.checkBoxCell1.DataField = "Read"
			Me.checkBoxCell1.Location = New System.Drawing.Point(288, 0)
			Me.checkBoxCell1.Name = "checkBoxCell1"
			Me.checkBoxCell1.Size = New System.Drawing.Size(100, 21)
			Me.checkBoxCell1.TabIndex = 3
			Me.dateTimePickerCell1.DataField = "WrittenOn"
			Me.dateTimePickerCell1.Location = New System.Drawing.Point(388, 0)
			Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
			Me.dateTimePickerCell1.ShowDropDownButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
			Me.dateTimePickerCell1.Size = New System.Drawing.Size(200, 21)
			Me.dateTimePickerCell1.TabIndex = 4
			Me.numericUpDownCell1.DataField = "Importance"
			Me.numericUpDownCell1.Location = New System.Drawing.Point(203, 0)
			Me.numericUpDownCell1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
			Me.numericUpDownCell1.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
			Me.numericUpDownCell1.Name = "numericUpDownCell1"
			Me.numericUpDownCell1.ShowSpinButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
			Me.numericUpDownCell1.Size = New System.Drawing.Size(85, 21)
			Me.numericUpDownCell1.TabIndex = 2
			Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
			cellStyle5.BackColor = System.Drawing.SystemColors.Control
			cellStyle5.Border = border6
			cellStyle5.DisabledBackColor = System.Drawing.SystemColors.Control
			cellStyle5.DisabledForeColor = System.Drawing.SystemColors.GrayText
			cellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			cellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
			cellStyle5.Format = ""
			cellStyle5.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
			cellStyle5.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
			cellStyle5.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
			cellStyle5.ImeMode = System.Windows.Forms.ImeMode.NoControl
			cellStyle5.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
			cellStyle5.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
			cellStyle5.Margin = New System.Windows.Forms.Padding(0)
			cellStyle5.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
			cellStyle5.Padding = New System.Windows.Forms.Padding(0)
			cellStyle5.PatternColor = System.Drawing.SystemColors.WindowText
			cellStyle5.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
			cellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
			cellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
			cellStyle5.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
			cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
			cellStyle5.TextAngle = 0.0F
			cellStyle5.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
			cellStyle5.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
			cellStyle5.TextIndent = 0
			cellStyle5.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
			cellStyle5.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
			cellStyle5.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
			Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle5
			cellStyle6.BackColor = System.Drawing.SystemColors.Control
			cellStyle6.Border = border7
			cellStyle6.DisabledBackColor = System.Drawing.SystemColors.Control
			cellStyle6.DisabledForeColor = System.Drawing.SystemColors.GrayText
			cellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			cellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
			cellStyle6.Format = ""
			cellStyle6.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
			cellStyle6.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
			cellStyle6.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
			cellStyle6.ImeMode = System.Windows.Forms.ImeMode.NoControl
			cellStyle6.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
			cellStyle6.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
			cellStyle6.Margin = New System.Windows.Forms.Padding(0)
			cellStyle6.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
			cellStyle6.Padding = New System.Windows.Forms.Padding(0)
			cellStyle6.PatternColor = System.Drawing.SystemColors.WindowText
			cellStyle6.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
			cellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
			cellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
			cellStyle6.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
			cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
			cellStyle6.TextAngle = 0.0F
			cellStyle6.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
			cellStyle6.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
			cellStyle6.TextIndent = 0
			cellStyle6.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
			cellStyle6.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
			cellStyle6.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
			Me.RowsDefaultHeaderCellStyle = cellStyle6
			Me.Width = 588
		End Sub

		Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
		Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
		Private filteringTextBoxCell1 As GrapeCity.Win.MultiRow.FilteringTextBoxCell
		Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
		Private filteringComboBoxCell1 As FilteringPRIComboBoxCell
		Private filteringCheckBoxCell1 As FilteringCheckBoxCell
		Private filteringDateTimeComboBoxCell1 As FilteringDateTimeComboBoxCell
		Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
		Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
		Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
		Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
		Private checkBoxCell1 As GrapeCity.Win.MultiRow.CheckBoxCell
		Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
		Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
		Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	End Class

	Partial Public Class FilteringRowUserControl
		Inherits DemoBaseUserControl

		Public Sub New()
			MyBase.New()

			InitializeComponent()
		End Sub


		Private Sub FilteringRowUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
			Dim template As Template = New FilteringRowTemplate()

			Dim cell As ComboBoxCell = TryCast(template.Row.Cells(1), ComboBoxCell)
			If cell IsNot Nothing Then
				cell.Items.AddRange(New Object() {0, 1, 2})
			End If
			Me.gcMultiRow1.Template = template

			Me.gcMultiRow1.AllowUserToAddRows = False
			Me.gcMultiRow1.DataSource = MailsBindingSource
			' Fill runs after the grid is bound, so the loaded rows reach the grid through
			' MailsBindingSource.
			Me.MailsTableAdapter.Fill(sampleDataSet.Mails)
		End Sub
	End Class
End Namespace
