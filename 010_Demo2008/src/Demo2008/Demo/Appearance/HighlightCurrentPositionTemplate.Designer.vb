Namespace Demo2008.Demo.Appearance
Partial Class HighlightCurrentPositionTemplate
	Inherits GrapeCity.Win.MultiRow.Template

	' コンポーネント デザイナで必要です。
	Private components As System.ComponentModel.IContainer = Nothing
	Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
	Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
	Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
	Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
	Private comboBoxCell1 As GrapeCity.Win.MultiRow.ComboBoxCell
	Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
	Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
	Private textBoxCell6 As GrapeCity.Win.MultiRow.DateTimePickerCell
	Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
	Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
	Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private columnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell

	' リソースをクリーンアップする場合 True、クリーンアップしない場合は false です。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso (components IsNot Nothing) Then components.Dispose()
		MyBase.Dispose(disposing)
	End Sub

	Private Sub InitializeComponent()
		Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
		Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle5_ As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle6_ As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim CellStyle4_ As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
		Dim CellStyle8_ As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
		Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
		Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
		Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
		Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
		Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.comboBoxCell1 = New GrapeCity.Win.MultiRow.ComboBoxCell()
		Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
		Me.textBoxCell6 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
		Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.comboBoxCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.numericUpDownCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell6)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell5)
		Me.Row.Height = 21
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell5)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell6)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell7)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell8)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 25
		Me.columnHeaderSection1.Name = "columnHeaderSection1"
		Me.columnHeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell1.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
		Me.columnHeaderCell1.Name = "columnHeaderCell1"
		Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
		CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell1.Style = CellStyle5
		Me.columnHeaderCell1.TabIndex = 0
		Me.columnHeaderCell1.UseVisualStyleBackColor = False
		Me.columnHeaderCell1.Value = "UserName"
		Me.columnHeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell2.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
		Me.columnHeaderCell2.Name = "columnHeaderCell2"
		Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 25)
		CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell2.Style = CellStyle6
		Me.columnHeaderCell2.TabIndex = 1
		Me.columnHeaderCell2.UseVisualStyleBackColor = False
		Me.columnHeaderCell2.Value = "Initials"
		Me.columnHeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell3.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
		Me.columnHeaderCell3.Name = "columnHeaderCell3"
		Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
		CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell3.Style = CellStyle7
		Me.columnHeaderCell3.TabIndex = 2
		Me.columnHeaderCell3.UseVisualStyleBackColor = False
		Me.columnHeaderCell3.Value = "Gender"
		Me.columnHeaderCell4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell4.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell4.Location = New System.Drawing.Point(350, 0)
		Me.columnHeaderCell4.Name = "columnHeaderCell4"
		Me.columnHeaderCell4.Size = New System.Drawing.Size(100, 25)
		CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell4.Style = CellStyle8
		Me.columnHeaderCell4.TabIndex = 3
		Me.columnHeaderCell4.UseVisualStyleBackColor = False
		Me.columnHeaderCell4.Value = "Company"
		Me.columnHeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell5.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell5.Location = New System.Drawing.Point(450, 0)
		Me.columnHeaderCell5.Name = "columnHeaderCell5"
		Me.columnHeaderCell5.Size = New System.Drawing.Size(80, 25)
		CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell5.Style = CellStyle9
		Me.columnHeaderCell5.TabIndex = 4
		Me.columnHeaderCell5.UseVisualStyleBackColor = False
		Me.columnHeaderCell5.Value = "Department"
		Me.columnHeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell6.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell6.Location = New System.Drawing.Point(530, 0)
		Me.columnHeaderCell6.Name = "columnHeaderCell6"
		Me.columnHeaderCell6.Size = New System.Drawing.Size(110, 25)
		CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell6.Style = CellStyle10
		Me.columnHeaderCell6.TabIndex = 5
		Me.columnHeaderCell6.UseVisualStyleBackColor = False
		Me.columnHeaderCell6.Value = "EmployedDate"
		Me.columnHeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell7.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell7.Location = New System.Drawing.Point(640, 0)
		Me.columnHeaderCell7.Name = "columnHeaderCell7"
		Me.columnHeaderCell7.Size = New System.Drawing.Size(200, 25)
		CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell7.Style = CellStyle2
		Me.columnHeaderCell7.TabIndex = 6
		Me.columnHeaderCell7.UseVisualStyleBackColor = False
		Me.columnHeaderCell7.Value = "Address"
		Me.columnHeaderCell8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.columnHeaderCell8.FlatAppearance.BorderSize = 1
		Me.columnHeaderCell8.Location = New System.Drawing.Point(840, 0)
		Me.columnHeaderCell8.Name = "columnHeaderCell8"
		Me.columnHeaderCell8.Size = New System.Drawing.Size(100, 25)
		CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
		CellStyle3.Border = Border2
		CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell8.Style = CellStyle3
		Me.columnHeaderCell8.TabIndex = 7
		Me.columnHeaderCell8.UseVisualStyleBackColor = False
		Me.columnHeaderCell8.Value = "PhoneNo"
		Me.cornerHeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.cornerHeaderCell1.FlatAppearance.BorderSize = 1
		Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
		Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
		Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
		CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.cornerHeaderCell1.Style = CellStyle1
		Me.cornerHeaderCell1.TabIndex = 8
		Me.cornerHeaderCell1.UseVisualStyleBackColor = False
		Me.rowHeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.rowHeaderCell1.FlatAppearance.BorderSize = 1
		Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
		Me.rowHeaderCell1.Name = "rowHeaderCell1"
		Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
		CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(54, Byte), Integer))
		CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.rowHeaderCell1.Style = CellStyle4
		Me.rowHeaderCell1.TabIndex = 0
		Me.rowHeaderCell1.ValueFormat = "%1%"
		Me.textBoxCell1.DataField = "UserName"
		Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
		Me.textBoxCell1.Name = "textBoxCell1"
		Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell1.TabIndex = 1
		Me.textBoxCell2.DataField = "Initials"
		Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
		Me.textBoxCell2.Name = "textBoxCell2"
		Me.textBoxCell2.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell2.TabIndex = 2
		Me.comboBoxCell1.DataField = "Gender"
		Me.comboBoxCell1.Items.AddRange(New Object() {"F", "M"})
		Me.comboBoxCell1.Location = New System.Drawing.Point(250, 0)
		Me.comboBoxCell1.Name = "comboBoxCell1"
		Me.comboBoxCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
		Me.comboBoxCell1.Size = New System.Drawing.Size(100, 21)
		Me.comboBoxCell1.TabIndex = 3
		Me.textBoxCell3.DataField = "Company"
		Me.textBoxCell3.Location = New System.Drawing.Point(350, 0)
		Me.textBoxCell3.Name = "textBoxCell3"
		Me.textBoxCell3.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell3.TabIndex = 4
		Me.numericUpDownCell1.DataField = "Department"
		Me.numericUpDownCell1.Location = New System.Drawing.Point(450, 0)
		Me.numericUpDownCell1.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
		Me.numericUpDownCell1.Name = "numericUpDownCell1"
		Me.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
		CellStyle5_.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.numericUpDownCell1.Style = CellStyle5_
		Me.numericUpDownCell1.TabIndex = 5
		Me.textBoxCell6.DataField = "EmployedDate"
		Me.textBoxCell6.Location = New System.Drawing.Point(530, 0)
		Me.textBoxCell6.Name = "textBoxCell6"
		Me.textBoxCell6.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
		Me.textBoxCell6.Size = New System.Drawing.Size(110, 21)
		CellStyle6_.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle6_.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.textBoxCell6.Style = CellStyle6_
		Me.textBoxCell6.TabIndex = 6
		Me.textBoxCell4.DataField = "Address1"
		Me.textBoxCell4.Location = New System.Drawing.Point(640, 0)
		Me.textBoxCell4.Name = "textBoxCell4"
		Me.textBoxCell4.Size = New System.Drawing.Size(200, 21)
		Me.textBoxCell4.TabIndex = 7
		Me.textBoxCell5.DataField = "PhoneNo"
		Me.textBoxCell5.Location = New System.Drawing.Point(840, 0)
		Me.textBoxCell5.Name = "textBoxCell5"
		Me.textBoxCell5.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell5.TabIndex = 8
		Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
		CellStyle4_.BackColor = System.Drawing.SystemColors.Control
		CellStyle4_.Border = Border4
		CellStyle4_.DisabledBackColor = System.Drawing.SystemColors.Control
		CellStyle4_.DisabledForeColor = System.Drawing.SystemColors.GrayText
		CellStyle4_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle4_.ForeColor = System.Drawing.SystemColors.WindowText
		CellStyle4_.Format = ""
		CellStyle4_.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal
		CellStyle4_.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Vista
		CellStyle4_.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		CellStyle4_.ImeMode = System.Windows.Forms.ImeMode.NoControl
		CellStyle4_.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
		CellStyle4_.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Left
		CellStyle4_.Margin = New System.Windows.Forms.Padding(0)
		CellStyle4_.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		CellStyle4_.Padding = New System.Windows.Forms.Padding(0)
		CellStyle4_.PatternColor = System.Drawing.SystemColors.WindowText
		CellStyle4_.PatternStyle = CType((-1), GrapeCity.Win.MultiRow.MultiRowHatchStyle)
		CellStyle4_.SelectionBackColor = System.Drawing.SystemColors.Highlight
		CellStyle4_.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		CellStyle4_.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
		CellStyle4_.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
		CellStyle4_.TextAngle = 0.0!
		CellStyle4_.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
		CellStyle4_.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
		CellStyle4_.TextIndent = 0
		CellStyle4_.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		CellStyle4_.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		CellStyle4_.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle4_
		CellStyle8_.BackColor = System.Drawing.SystemColors.Control
		CellStyle8_.Border = Border8
		CellStyle8_.DisabledBackColor = System.Drawing.SystemColors.Control
		CellStyle8_.DisabledForeColor = System.Drawing.SystemColors.GrayText
		CellStyle8_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle8_.ForeColor = System.Drawing.SystemColors.WindowText
		CellStyle8_.Format = ""
		CellStyle8_.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal
		CellStyle8_.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Vista
		CellStyle8_.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		CellStyle8_.ImeMode = System.Windows.Forms.ImeMode.NoControl
		CellStyle8_.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
		CellStyle8_.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Left
		CellStyle8_.Margin = New System.Windows.Forms.Padding(0)
		CellStyle8_.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		CellStyle8_.Padding = New System.Windows.Forms.Padding(0)
		CellStyle8_.PatternColor = System.Drawing.SystemColors.WindowText
		CellStyle8_.PatternStyle = CType((-1), GrapeCity.Win.MultiRow.MultiRowHatchStyle)
		CellStyle8_.SelectionBackColor = System.Drawing.SystemColors.Highlight
		CellStyle8_.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		CellStyle8_.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
		CellStyle8_.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
		CellStyle8_.TextAngle = 0.0!
		CellStyle8_.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
		CellStyle8_.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
		CellStyle8_.TextIndent = 0
		CellStyle8_.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		CellStyle8_.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		CellStyle8_.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		Me.RowsDefaultHeaderCellStyle = CellStyle8_
		Me.Width = 940
	End Sub
End Class
End Namespace
