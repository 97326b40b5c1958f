Namespace Demo2008.Demo.Layout
Partial Class RowHeaderAndFooterTemplate
    Inherits GrapeCity.Win.MultiRow.Template

#Region " Component Designer generated code "

    'Component overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer = Nothing

    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderBase1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderBase2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.numericUpDownCell2 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.numericUpDownCell3 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.dateTimePickerCell2 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell3 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.textBoxCell3)
        Me.Row.Cells.Add(Me.textBoxCell4)
        Me.Row.Cells.Add(Me.dateTimePickerCell1)
        Me.Row.Cells.Add(Me.dateTimePickerCell2)
        Me.Row.Cells.Add(Me.dateTimePickerCell3)
        Me.Row.Cells.Add(Me.numericUpDownCell1)
        Me.Row.Cells.Add(Me.numericUpDownCell2)
        Me.Row.Cells.Add(Me.numericUpDownCell3)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell6)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell7)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell8)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell9)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell11)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell10)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        Me.cornerHeaderCell1.TabIndex = 10
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(80, 25)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = CellStyle1
        Me.columnHeaderCell1.TabIndex = 0
        Me.columnHeaderCell1.Value = "Sender"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(130, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(80, 25)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = CellStyle2
        Me.columnHeaderCell2.TabIndex = 1
        Me.columnHeaderCell2.Value = "Recipient"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(210, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(80, 25)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = CellStyle3
        Me.columnHeaderCell3.TabIndex = 2
        Me.columnHeaderCell3.Value = "CC"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.Location = New System.Drawing.Point(290, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(99, 25)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = CellStyle4
        Me.columnHeaderCell4.TabIndex = 3
        Me.columnHeaderCell4.Value = "Subject"
        '
        'columnHeaderCell6
        '
        Me.columnHeaderCell6.Location = New System.Drawing.Point(389, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(100, 25)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell6.Style = CellStyle5
        Me.columnHeaderCell6.TabIndex = 4
        Me.columnHeaderCell6.Value = "ReceivedTime"
        '
        'columnHeaderCell7
        '
        Me.columnHeaderCell7.Location = New System.Drawing.Point(489, 0)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.Size = New System.Drawing.Size(100, 25)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell7.Style = CellStyle6
        Me.columnHeaderCell7.TabIndex = 5
        Me.columnHeaderCell7.Value = "SentTime"
        '
        'columnHeaderCell8
        '
        Me.columnHeaderCell8.DataField = "UnitPrice"
        Me.columnHeaderCell8.Location = New System.Drawing.Point(589, 0)
        Me.columnHeaderCell8.Name = "columnHeaderCell8"
        Me.columnHeaderCell8.Size = New System.Drawing.Size(100, 25)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell8.Style = CellStyle7
        Me.columnHeaderCell8.TabIndex = 6
        Me.columnHeaderCell8.Value = "WrittenOn"
        '
        'columnHeaderCell9
        '
        Me.columnHeaderCell9.DataField = "UnitPrice"
        Me.columnHeaderCell9.Location = New System.Drawing.Point(689, 0)
        Me.columnHeaderCell9.Name = "columnHeaderCell9"
        Me.columnHeaderCell9.Size = New System.Drawing.Size(80, 25)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell9.Style = CellStyle8
        Me.columnHeaderCell9.TabIndex = 7
        Me.columnHeaderCell9.Value = "Size"
        '
        'columnHeaderCell11
        '
        Me.columnHeaderCell11.DataField = "UnitPrice"
        Me.columnHeaderCell11.Location = New System.Drawing.Point(769, 0)
        Me.columnHeaderCell11.Name = "columnHeaderCell11"
        Me.columnHeaderCell11.Size = New System.Drawing.Size(80, 25)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell11.Style = CellStyle9
        Me.columnHeaderCell11.TabIndex = 8
        Me.columnHeaderCell11.Value = "Flag"
        '
        'columnHeaderCell10
        '
        Me.columnHeaderCell10.DataField = "UnitPrice"
        Me.columnHeaderCell10.Location = New System.Drawing.Point(849, 0)
        Me.columnHeaderCell10.Name = "columnHeaderCell10"
        Me.columnHeaderCell10.Size = New System.Drawing.Size(80, 25)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell10.Style = CellStyle10
        Me.columnHeaderCell10.TabIndex = 9
        Me.columnHeaderCell10.Value = "Importance"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "Sender"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        CellStyle11.GradientColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(200, Byte), Integer))}
        CellStyle11.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle11.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        Me.textBoxCell1.Style = CellStyle11
        Me.textBoxCell1.TabIndex = 0
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell1.TabIndex = 10
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'numericUpDownCell2
        '
        Me.numericUpDownCell2.DataField = "Flag"
        Me.numericUpDownCell2.Location = New System.Drawing.Point(769, 0)
        Me.numericUpDownCell2.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numericUpDownCell2.Name = "numericUpDownCell2"
        Me.numericUpDownCell2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.numericUpDownCell2.Style = CellStyle12
        Me.numericUpDownCell2.TabIndex = 8
        '
        'numericUpDownCell3
        '
        Me.numericUpDownCell3.DataField = "Importance"
        Me.numericUpDownCell3.Location = New System.Drawing.Point(849, 0)
        Me.numericUpDownCell3.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numericUpDownCell3.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numericUpDownCell3.Name = "numericUpDownCell3"
        Me.numericUpDownCell3.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        CellStyle13.GradientColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer))}
        CellStyle13.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal
        CellStyle13.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.numericUpDownCell3.Style = CellStyle13
        Me.numericUpDownCell3.TabIndex = 9
        '
        'numericUpDownCell1
        '
        Me.numericUpDownCell1.DataField = "Size"
        Me.numericUpDownCell1.DecimalPlaces = 1
        Me.numericUpDownCell1.Location = New System.Drawing.Point(689, 0)
        Me.numericUpDownCell1.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.numericUpDownCell1.Style = CellStyle14
        Me.numericUpDownCell1.TabIndex = 7
        '
        'dateTimePickerCell2
        '
        Me.dateTimePickerCell2.DataField = "SentTime"
        Me.dateTimePickerCell2.Location = New System.Drawing.Point(489, 0)
        Me.dateTimePickerCell2.Name = "dateTimePickerCell2"
        Me.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.dateTimePickerCell2.Size = New System.Drawing.Size(100, 21)
        CellStyle15.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal
        CellStyle15.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.dateTimePickerCell2.Style = CellStyle15
        Me.dateTimePickerCell2.TabIndex = 5
        '
        'dateTimePickerCell3
        '
        Me.dateTimePickerCell3.DataField = "WrittenOn"
        Me.dateTimePickerCell3.Location = New System.Drawing.Point(589, 0)
        Me.dateTimePickerCell3.Name = "dateTimePickerCell3"
        Me.dateTimePickerCell3.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.dateTimePickerCell3.Size = New System.Drawing.Size(100, 21)
        CellStyle16.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal
        CellStyle16.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.dateTimePickerCell3.Style = CellStyle16
        Me.dateTimePickerCell3.TabIndex = 6
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Recipient"
        Me.textBoxCell2.Location = New System.Drawing.Point(130, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.TabIndex = 1
        '
        'textBoxCell3
        '
        Me.textBoxCell3.DataField = "CC"
        Me.textBoxCell3.Location = New System.Drawing.Point(210, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.TabIndex = 2
        '
        'textBoxCell4
        '
        Me.textBoxCell4.DataField = "Subject"
        Me.textBoxCell4.Location = New System.Drawing.Point(290, 0)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(99, 21)
        Me.textBoxCell4.TabIndex = 3
        '
        'dateTimePickerCell1
        '
        Me.dateTimePickerCell1.DataField = "ReceivedTime"
        Me.dateTimePickerCell1.Location = New System.Drawing.Point(389, 0)
        Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
        Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.dateTimePickerCell1.Size = New System.Drawing.Size(100, 21)
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.dateTimePickerCell1.Style = CellStyle17
        Me.dateTimePickerCell1.TabIndex = 4
        '
        'RowHeaderAndFooterTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle18.BackColor = System.Drawing.SystemColors.Control
        CellStyle18.Border = BorderBase1
        CellStyle18.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle18.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle18.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle18.Format = ""
        CellStyle18.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle18.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle18.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle18.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Close
        CellStyle18.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        CellStyle18.Margin = New System.Windows.Forms.Padding(0)
        CellStyle18.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle18.Padding = New System.Windows.Forms.Padding(0)
        CellStyle18.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle18.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.Default
        CellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle18.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle18.TextAngle = 0.0!
        CellStyle18.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle18.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle18.TextIndent = 0
        CellStyle18.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle18.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle18.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle18
        CellStyle19.BackColor = System.Drawing.SystemColors.Control
        CellStyle19.Border = BorderBase2
        CellStyle19.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle19.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle19.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle19.Format = ""
        CellStyle19.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle19.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle19.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle19.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Close
        CellStyle19.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        CellStyle19.Margin = New System.Windows.Forms.Padding(0)
        CellStyle19.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle19.Padding = New System.Windows.Forms.Padding(0)
        CellStyle19.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle19.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.Default
        CellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle19.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle19.TextAngle = 0.0!
        CellStyle19.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle19.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle19.TextIndent = 0
        CellStyle19.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle19.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle19.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = CellStyle19
        Me.Width = 929

    End Sub

#End Region

    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private numericUpDownCell2 As GrapeCity.Win.MultiRow.NumericUpDownCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private dateTimePickerCell2 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private dateTimePickerCell3 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private numericUpDownCell3 As GrapeCity.Win.MultiRow.NumericUpDownCell
    Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
End Class
End Namespace
