Namespace Demo2008.Demo.Data
Partial Public NotInheritable Class AddOrRemoveColumnTemplate
	Inherits GrapeCity.Win.MultiRow.Template
	
	'MultiRowコンポーネントで使われます。
	Private components As System.ComponentModel.IContainer = Nothing

	''' <summary>
	''' 使用されているすべてのリソースをクリーンアップします。
	''' </summary>
	Protected Overrides Sub Dispose(disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private Sub InitializeComponent()
		Dim cellStyle9 As New GrapeCity.Win.MultiRow.CellStyle()
		Dim cellStyle10 As New GrapeCity.Win.MultiRow.CellStyle()
		Dim cellStyle11 As New GrapeCity.Win.MultiRow.CellStyle()
		Dim cellStyle12 As New GrapeCity.Win.MultiRow.CellStyle()
		Dim cellStyle13 As New GrapeCity.Win.MultiRow.CellStyle()
		Dim border15 As New GrapeCity.Win.MultiRow.Border()
		Dim cellStyle14 As New GrapeCity.Win.MultiRow.CellStyle()
		Dim border16 As New GrapeCity.Win.MultiRow.Border()
		Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
		Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
		Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
		Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
		Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
		Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
		Me.Row.Height = 21
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 25
		Me.columnHeaderSection1.Name = "columnHeaderSection1"
		Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
		Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
		Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
		Me.cornerHeaderCell1.TabIndex = 0
		Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
		Me.columnHeaderCell1.Name = "columnHeaderCell1"
		Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
		cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell1.Style = cellStyle9
		Me.columnHeaderCell1.TabIndex = 1
		Me.columnHeaderCell1.Value = "Column1"
		Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
		Me.columnHeaderCell2.Name = "columnHeaderCell2"
		Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 25)
		cellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell2.Style = cellStyle10
		Me.columnHeaderCell2.TabIndex = 2
		Me.columnHeaderCell2.Value = "Column2"
		Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
		Me.columnHeaderCell3.Name = "columnHeaderCell3"
		Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
		cellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell3.Style = cellStyle11
		Me.columnHeaderCell3.TabIndex = 3
		Me.columnHeaderCell3.Value = "Column3"
		Me.columnHeaderCell4.Location = New System.Drawing.Point(350, 0)
		Me.columnHeaderCell4.Name = "columnHeaderCell4"
		Me.columnHeaderCell4.Size = New System.Drawing.Size(100, 25)
		cellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.columnHeaderCell4.Style = cellStyle12
		Me.columnHeaderCell4.TabIndex = 4
		Me.columnHeaderCell4.Value = "Column4"
		Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
		Me.rowHeaderCell1.Name = "rowHeaderCell1"
		Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
		Me.rowHeaderCell1.TabIndex = 0
		Me.rowHeaderCell1.ValueFormat = "%1%"
		Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
		Me.textBoxCell1.Name = "textBoxCell1"
		Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell1.TabIndex = 1
		Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
		Me.textBoxCell2.Name = "textBoxCell2"
		Me.textBoxCell2.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell2.TabIndex = 2
		Me.textBoxCell3.Location = New System.Drawing.Point(250, 0)
		Me.textBoxCell3.Name = "textBoxCell3"
		Me.textBoxCell3.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell3.TabIndex = 3
		Me.textBoxCell4.Location = New System.Drawing.Point(350, 0)
		Me.textBoxCell4.Name = "textBoxCell4"
		Me.textBoxCell4.Size = New System.Drawing.Size(100, 21)
		Me.textBoxCell4.TabIndex = 4
		Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
		cellStyle13.BackColor = System.Drawing.SystemColors.Control
		cellStyle13.Border = border15
		cellStyle13.DisabledBackColor = System.Drawing.SystemColors.Control
		cellStyle13.DisabledForeColor = System.Drawing.SystemColors.GrayText
		cellStyle13.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		cellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
		cellStyle13.Format = ""
		cellStyle13.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
		cellStyle13.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
		cellStyle13.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		cellStyle13.ImeMode = System.Windows.Forms.ImeMode.NoControl
		cellStyle13.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal
		cellStyle13.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
		cellStyle13.Margin = New System.Windows.Forms.Padding(0)
		cellStyle13.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		cellStyle13.Padding = New System.Windows.Forms.Padding(0)
		cellStyle13.PatternColor = System.Drawing.SystemColors.WindowText
		cellStyle13.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet
		cellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
		cellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		cellStyle13.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
		cellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
		cellStyle13.TextAngle = 0.0!
		cellStyle13.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
		cellStyle13.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
		cellStyle13.TextIndent = 0
		cellStyle13.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		cellStyle13.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		cellStyle13.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle13
		cellStyle14.BackColor = System.Drawing.SystemColors.Control
		cellStyle14.Border = border16
		cellStyle14.DisabledBackColor = System.Drawing.SystemColors.Control
		cellStyle14.DisabledForeColor = System.Drawing.SystemColors.GrayText
		cellStyle14.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		cellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
		cellStyle14.Format = ""
		cellStyle14.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
		cellStyle14.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
		cellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		cellStyle14.ImeMode = System.Windows.Forms.ImeMode.NoControl
		cellStyle14.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal
		cellStyle14.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
		cellStyle14.Margin = New System.Windows.Forms.Padding(0)
		cellStyle14.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		cellStyle14.Padding = New System.Windows.Forms.Padding(0)
		cellStyle14.PatternColor = System.Drawing.SystemColors.WindowText
		cellStyle14.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet
		cellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
		cellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		cellStyle14.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
		cellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
		cellStyle14.TextAngle = 0.0!
		cellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
		cellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
		cellStyle14.TextIndent = 0
		cellStyle14.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		cellStyle14.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
		cellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
		Me.RowsDefaultHeaderCellStyle = cellStyle14
		Me.Width = 450
	End Sub
	Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
	Friend WithEvents textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
	Friend WithEvents textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
	Friend WithEvents textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
	Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
	Friend WithEvents cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
	Friend WithEvents columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Friend WithEvents columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Friend WithEvents columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
	Friend WithEvents columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
End Class
End Namespace
