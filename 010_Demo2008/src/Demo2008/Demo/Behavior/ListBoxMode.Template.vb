' Defines a MultiRow grid template that shows one record per 21-pixel row, with a numbered row
' header followed by ten cells bound to user fields, under a single 25-pixel column header section
' with matching captions. The constructor runs InitializeComponent, which creates every cell, adds
' them to the Row and the header section, then sets positions, bindings and shared header styles.
' Each data cell uses its header's X position, so columns line up, and the template width of 1030
' is the last column's X of 930 plus its width of 100.
#Region "Using"

Imports GrapeCity.Win.MultiRow

#End Region

Namespace Demo2008.Demo.Behavior
<System.ComponentModel.ToolboxItem(True)> Public NotInheritable Class ListBoxModeTemplate
    Inherits Template

#Region " Component Designer generated code "

    #Region " Dispose "

    ''' <summary>
    ''' クリーンアップに使用されているすべてのリソースを解放します。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースを解放する場合は true、それ以外の場合は false です。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check lets Dispose run even when no container was ever assigned, and the
        ' base Dispose runs in every case.
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub

    #End Region

    Private components As System.ComponentModel.IContainer
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    ''' <summary>
    ''' Each data cell must keep the same X position as its header: for example, textBoxCell1 at 50
    ''' sits under columnHeaderCell1 at 50, which is 80 wide, so the next pair starts at 130.
    ''' </summary>
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private comboBoxCell1 As GrapeCity.Win.MultiRow.ComboBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private dateTimePickerCell2 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell8 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell9 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell10 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell

    ''' <summary>
    ''' デザイナのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Dim cellStyle1 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle2 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle3 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle4 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle5 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle6 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle7 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle8 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle9 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle10 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle11 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle12 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle13 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle14 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.comboBoxCell1 = New GrapeCity.Win.MultiRow.ComboBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell2 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell8 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell9 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell10 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.comboBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell8)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell9)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell10)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell7)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell8)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell9)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell10)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = cellStyle1
        Me.cornerHeaderCell1.TabIndex = 0
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(80, 25)
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = cellStyle2
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "UserName"
        Me.columnHeaderCell2.Location = New System.Drawing.Point(130, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(80, 25)
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = cellStyle3
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Initials"
        Me.columnHeaderCell3.Location = New System.Drawing.Point(210, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(80, 25)
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = cellStyle4
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Gender"
        Me.columnHeaderCell4.Location = New System.Drawing.Point(290, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(100, 25)
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = cellStyle5
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.Value = "Company"
        Me.columnHeaderCell5.Location = New System.Drawing.Point(390, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(100, 25)
        cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = cellStyle6
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.Value = "EmployedDate"
        Me.columnHeaderCell6.Location = New System.Drawing.Point(490, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(100, 25)
        cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell6.Style = cellStyle7
        Me.columnHeaderCell6.TabIndex = 6
        Me.columnHeaderCell6.Value = "Birthday"
        Me.columnHeaderCell7.Location = New System.Drawing.Point(590, 0)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.Size = New System.Drawing.Size(100, 25)
        cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell7.Style = cellStyle8
        Me.columnHeaderCell7.TabIndex = 7
        Me.columnHeaderCell7.Value = "ZipCode"
        Me.columnHeaderCell8.Location = New System.Drawing.Point(690, 0)
        Me.columnHeaderCell8.Name = "columnHeaderCell8"
        Me.columnHeaderCell8.Size = New System.Drawing.Size(120, 25)
        cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell8.Style = cellStyle9
        Me.columnHeaderCell8.TabIndex = 8
        Me.columnHeaderCell8.Value = "Address1"
        Me.columnHeaderCell9.Location = New System.Drawing.Point(810, 0)
        Me.columnHeaderCell9.Name = "columnHeaderCell9"
        Me.columnHeaderCell9.Size = New System.Drawing.Size(120, 25)
        cellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell9.Style = cellStyle10
        Me.columnHeaderCell9.TabIndex = 9
        Me.columnHeaderCell9.Value = "Address2"
        Me.columnHeaderCell10.Location = New System.Drawing.Point(930, 0)
        Me.columnHeaderCell10.Name = "columnHeaderCell10"
        Me.columnHeaderCell10.Size = New System.Drawing.Size(100, 25)
        cellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell10.Style = cellStyle11
        Me.columnHeaderCell10.TabIndex = 10
        Me.columnHeaderCell10.Value = "PhoneNo"
        Me.textBoxCell1.DataField = "UserName"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.TabIndex = 1
        Me.textBoxCell2.DataField = "Initials"
        Me.textBoxCell2.Location = New System.Drawing.Point(130, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.TabIndex = 2
        Me.comboBoxCell1.DataField = "Gender"
        Me.comboBoxCell1.Items.AddRange(New Object() {"F", "M"})
        Me.comboBoxCell1.Location = New System.Drawing.Point(210, 0)
        Me.comboBoxCell1.Name = "comboBoxCell1"
        Me.comboBoxCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentRow
        Me.comboBoxCell1.TabIndex = 3
        Me.textBoxCell3.DataField = "Company"
        Me.textBoxCell3.Location = New System.Drawing.Point(290, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell3.TabIndex = 4
        Me.dateTimePickerCell1.DataField = "EmployedDate"
        Me.dateTimePickerCell1.Location = New System.Drawing.Point(390, 0)
        Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
        Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentRow
        Me.dateTimePickerCell1.Size = New System.Drawing.Size(100, 21)
        Me.dateTimePickerCell1.TabIndex = 5
        Me.dateTimePickerCell2.DataField = "Birthday"
        Me.dateTimePickerCell2.Location = New System.Drawing.Point(490, 0)
        Me.dateTimePickerCell2.Name = "dateTimePickerCell2"
        Me.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentRow
        Me.dateTimePickerCell2.Size = New System.Drawing.Size(100, 21)
        Me.dateTimePickerCell2.TabIndex = 6
        Me.textBoxCell4.DataField = "ZipCode"
        Me.textBoxCell4.Location = New System.Drawing.Point(590, 0)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell4.TabIndex = 7
        Me.textBoxCell8.DataField = "Address1"
        Me.textBoxCell8.Location = New System.Drawing.Point(690, 0)
        Me.textBoxCell8.Name = "textBoxCell8"
        Me.textBoxCell8.Size = New System.Drawing.Size(120, 21)
        Me.textBoxCell8.TabIndex = 8
        Me.textBoxCell9.DataField = "Address2"
        Me.textBoxCell9.Location = New System.Drawing.Point(810, 0)
        Me.textBoxCell9.Name = "textBoxCell9"
        Me.textBoxCell9.Size = New System.Drawing.Size(120, 21)
        Me.textBoxCell9.TabIndex = 9
        Me.textBoxCell10.DataField = "PhoneNo"
        Me.textBoxCell10.Location = New System.Drawing.Point(930, 0)
        Me.textBoxCell10.Name = "textBoxCell10"
        Me.textBoxCell10.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell10.TabIndex = 10
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        cellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = cellStyle12
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellStyle13.BackColor = System.Drawing.SystemColors.Control
        cellStyle13.Border = Border1
        cellStyle13.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle13.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle13.Format = ""
        cellStyle13.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        cellStyle13.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellStyle13.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle13.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        cellStyle13.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        cellStyle13.Margin = New System.Windows.Forms.Padding(0)
        cellStyle13.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        cellStyle13.Padding = New System.Windows.Forms.Padding(0)
        cellStyle13.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle13.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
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
        cellStyle14.Border = Border2
        cellStyle14.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle14.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle14.Format = ""
        cellStyle14.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        cellStyle14.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle14.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        cellStyle14.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        cellStyle14.Margin = New System.Windows.Forms.Padding(0)
        cellStyle14.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        cellStyle14.Padding = New System.Windows.Forms.Padding(0)
        cellStyle14.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle14.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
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
        Me.Width = 1030
    End Sub

    #End Region

#Region "Initialization"

    ''' <summary>
    ''' InitializeComponent runs after the base constructor, so all cells and sections exist before
    ''' the template is returned.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

#End Region

End Class
End Namespace
