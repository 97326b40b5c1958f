Imports System.ComponentModel
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
Partial Public NotInheritable Class OwnerDrawTemplate

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As IContainer = Nothing

    Private Sub InitializeComponent()
        Dim border1 As GrapeCity.Win.MultiRow.Border
        Dim cellStyle1 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle2 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle3 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle4 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle5 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle6 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle7 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle8 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle9 As New GrapeCity.Win.MultiRow.CellStyle()
        border1 = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell2 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell3 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.textBoxCell3)
        Me.Row.Cells.Add(Me.textBoxCell4)
        Me.Row.Cells.Add(Me.dateTimePickerCell1)
        Me.Row.Cells.Add(Me.dateTimePickerCell2)
        Me.Row.Cells.Add(Me.dateTimePickerCell3)
        Me.Row.Height = 64
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.BackColor = System.Drawing.Color.White
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell5)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell6)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell7)
        Me.columnHeaderSection1.Height = 75
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 75)
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(284, 25)
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = cellStyle1
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Sender"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(334, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(283, 25)
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = cellStyle2
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Recipient"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(50, 25)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(284, 25)
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = cellStyle3
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "CC"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.Location = New System.Drawing.Point(334, 25)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(283, 25)
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = cellStyle4
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.Value = "Subject"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.Location = New System.Drawing.Point(50, 50)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(188, 25)
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = cellStyle5
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.Value = "ReceivedTime"
        '
        'columnHeaderCell6
        '
        Me.columnHeaderCell6.Location = New System.Drawing.Point(238, 50)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(188, 25)
        cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell6.Style = cellStyle6
        Me.columnHeaderCell6.TabIndex = 6
        Me.columnHeaderCell6.Value = "SentTime"
        '
        'columnHeaderCell7
        '
        Me.columnHeaderCell7.Location = New System.Drawing.Point(426, 50)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.Size = New System.Drawing.Size(191, 25)
        cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell7.Style = cellStyle7
        Me.columnHeaderCell7.TabIndex = 7
        Me.columnHeaderCell7.Value = "WrittenOn"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 1)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 63)
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "Sender"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 1)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(284, 21)
        Me.textBoxCell1.TabIndex = 1
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Recipient"
        Me.textBoxCell2.Location = New System.Drawing.Point(334, 1)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(283, 21)
        Me.textBoxCell2.TabIndex = 2
        '
        'textBoxCell3
        '
        Me.textBoxCell3.DataField = "CC"
        Me.textBoxCell3.Location = New System.Drawing.Point(50, 22)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(284, 21)
        Me.textBoxCell3.TabIndex = 3
        '
        'textBoxCell4
        '
        Me.textBoxCell4.DataField = "Subject"
        Me.textBoxCell4.Location = New System.Drawing.Point(334, 22)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(283, 21)
        Me.textBoxCell4.TabIndex = 4
        '
        'dateTimePickerCell1
        '
        Me.dateTimePickerCell1.DataField = "ReceivedTime"
        Me.dateTimePickerCell1.Location = New System.Drawing.Point(50, 43)
        Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
        Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.AlwaysShow
        Me.dateTimePickerCell1.Size = New System.Drawing.Size(188, 21)
        Me.dateTimePickerCell1.TabIndex = 5
        '
        'dateTimePickerCell2
        '
        Me.dateTimePickerCell2.DataField = "SentTime"
        Me.dateTimePickerCell2.Location = New System.Drawing.Point(238, 43)
        Me.dateTimePickerCell2.Name = "dateTimePickerCell2"
        Me.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.AlwaysShow
        Me.dateTimePickerCell2.Size = New System.Drawing.Size(188, 21)
        Me.dateTimePickerCell2.TabIndex = 6
        '
        'dateTimePickerCell3
        '
        Me.dateTimePickerCell3.DataField = "WrittenOn"
        Me.dateTimePickerCell3.Location = New System.Drawing.Point(426, 43)
        Me.dateTimePickerCell3.Name = "dateTimePickerCell3"
        Me.dateTimePickerCell3.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.AlwaysShow
        Me.dateTimePickerCell3.Size = New System.Drawing.Size(191, 21)
        Me.dateTimePickerCell3.TabIndex = 7
        '
        'OwnerDrawTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellStyle8.BackColor = System.Drawing.SystemColors.Control
        cellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle8.Format = ""
        cellStyle8.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        cellStyle8.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Linear
        cellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle8.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        cellStyle8.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Default
        cellStyle8.Margin = New System.Windows.Forms.Padding(0)
        cellStyle8.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False
        cellStyle8.Padding = New System.Windows.Forms.Padding(0)
        cellStyle8.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle8.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle8.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.AutoForeDevice
        cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle8.TextAngle = 0.0!
        cellStyle8.TextEffect = GrapeCity.Win.MultiRow.TextEffect.UseControlDefault
        cellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellStyle8.TextIndent = 0
        cellStyle8.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        cellStyle8.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        cellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle8
        cellStyle9.BackColor = System.Drawing.SystemColors.Control
        cellStyle9.Border = border1
        cellStyle9.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle9.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle9.Format = ""
        cellStyle9.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        cellStyle9.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Linear
        cellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle9.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        cellStyle9.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Default
        cellStyle9.Margin = New System.Windows.Forms.Padding(0)
        cellStyle9.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False
        cellStyle9.Padding = New System.Windows.Forms.Padding(0)
        cellStyle9.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle9.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle9.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.AutoForeDevice
        cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle9.TextAngle = 0.0!
        cellStyle9.TextEffect = GrapeCity.Win.MultiRow.TextEffect.UseControlDefault
        cellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellStyle9.TextIndent = 0
        cellStyle9.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        cellStyle9.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        cellStyle9.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.RowsDefaultHeaderCellStyle = cellStyle9
        Me.Width = 617
    End Sub
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private dateTimePickerCell2 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private dateTimePickerCell3 As GrapeCity.Win.MultiRow.DateTimePickerCell
End Class
End Namespace
