' Builds a MultiRow template for an employee grid with one 42-pixel row and a 51-pixel column
' header section. The constructor calls InitializeComponent, which creates the header and data
' cells and places them by pixel location. Most header cells sit directly above a data cell of the
' same width, and each data cell is bound to a field.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class SkinTemplate
    Inherits Template

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, after the container is released.
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As ColumnHeaderSection
    Private textBoxCell1 As TextBoxCell
    Private columnHeaderCell1 As ColumnHeaderCell
    Private columnHeaderCell2 As ColumnHeaderCell
    Private columnHeaderCell3 As ColumnHeaderCell
    Private columnHeaderCell4 As ColumnHeaderCell
    Private columnHeaderCell5 As ColumnHeaderCell
    Private columnHeaderCell6 As ColumnHeaderCell
    Private cornerHeaderCell1 As CornerHeaderCell
    Private textBoxCell2 As TextBoxCell
    Private textBoxCell3 As TextBoxCell
    Private numericUpDownCell1 As NumericUpDownCell
    Private comboBoxCell1 As ComboBoxCell
    Private columnHeaderCell7 As ColumnHeaderCell
    Private columnHeaderCell8 As ColumnHeaderCell
    Private textBoxCell4 As TextBoxCell
    Private textBoxCell5 As TextBoxCell
    ''' <summary>
    ''' Declared as a DateTimePickerCell and bound to EmployedDate.
    ''' </summary>
    Private textBoxCell6 As DateTimePickerCell
    Private rowHeaderCell1 As RowHeaderCell


    Private Sub InitializeComponent()
        Dim cellStyle1 As CellStyle = New CellStyle()
        Dim cellStyle2 As CellStyle = New CellStyle()
        Dim cellStyle3 As CellStyle = New CellStyle()
        Dim border1 As Border = New Border()
        Dim cellStyle4 As CellStyle = New CellStyle()
        Dim border2 As Border = New Border()
        Me.columnHeaderSection1 = New ColumnHeaderSection()
        Me.cornerHeaderCell1 = New CornerHeaderCell()
        Me.columnHeaderCell1 = New ColumnHeaderCell()
        Me.columnHeaderCell2 = New ColumnHeaderCell()
        Me.columnHeaderCell3 = New ColumnHeaderCell()
        Me.columnHeaderCell4 = New ColumnHeaderCell()
        Me.columnHeaderCell5 = New ColumnHeaderCell()
        Me.columnHeaderCell6 = New ColumnHeaderCell()
        Me.columnHeaderCell7 = New ColumnHeaderCell()
        Me.columnHeaderCell8 = New ColumnHeaderCell()
        Me.textBoxCell1 = New TextBoxCell()
        Me.textBoxCell2 = New TextBoxCell()
        Me.textBoxCell3 = New TextBoxCell()
        Me.numericUpDownCell1 = New NumericUpDownCell()
        Me.comboBoxCell1 = New ComboBoxCell()
        Me.textBoxCell4 = New TextBoxCell()
        Me.textBoxCell5 = New TextBoxCell()
        Me.rowHeaderCell1 = New RowHeaderCell()
        Me.textBoxCell6 = New DateTimePickerCell()
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.rowHeaderCell1, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.textBoxCell1, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.textBoxCell2, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.comboBoxCell1, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.textBoxCell3, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.numericUpDownCell1, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.textBoxCell6, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.textBoxCell4, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.Row, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.textBoxCell5, Global.GrapeCity.Win.MultiRow.Cell))
        Me.Row.Height = 42
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.cornerHeaderCell1, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell1, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell2, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell3, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell4, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell5, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell6, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell7, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Cells.Add(CType(Me.columnHeaderCell8, Global.GrapeCity.Win.MultiRow.Cell))
        DirectCast(Me.columnHeaderSection1, Global.GrapeCity.Win.MultiRow.Section).Height = 51
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.cornerHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 50)
        Me.cornerHeaderCell1.TabIndex = 8
        Me.cornerHeaderCell1.UseVisualStyleBackColor = False
        Me.columnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell1.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(135, 25)
        Me.columnHeaderCell1.TabIndex = 0
        Me.columnHeaderCell1.UseVisualStyleBackColor = False
        Me.columnHeaderCell1.Value = "UserName"
        Me.columnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell2.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell2.Location = New System.Drawing.Point(50, 25)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(135, 25)
        Me.columnHeaderCell2.TabIndex = 1
        Me.columnHeaderCell2.UseVisualStyleBackColor = False
        Me.columnHeaderCell2.Value = "Initials"
        Me.columnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell3.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell3.Location = New System.Drawing.Point(185, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 50)
        Me.columnHeaderCell3.TabIndex = 2
        Me.columnHeaderCell3.UseVisualStyleBackColor = False
        Me.columnHeaderCell3.Value = "Gender"
        Me.columnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell4.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell4.Location = New System.Drawing.Point(285, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(100, 25)
        Me.columnHeaderCell4.TabIndex = 3
        Me.columnHeaderCell4.UseVisualStyleBackColor = False
        Me.columnHeaderCell4.Value = "Company"
        Me.columnHeaderCell5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.columnHeaderCell5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.columnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell5.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell5.Location = New System.Drawing.Point(285, 25)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(80, 25)
        Me.columnHeaderCell5.TabIndex = 4
        Me.columnHeaderCell5.UseVisualStyleBackColor = False
        Me.columnHeaderCell5.Value = "Department"
        Me.columnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell6.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell6.Location = New System.Drawing.Point(385, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(110, 25)
        Me.columnHeaderCell6.TabIndex = 5
        Me.columnHeaderCell6.UseVisualStyleBackColor = False
        Me.columnHeaderCell6.Value = "EmployedDate"
        Me.columnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell7.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell7.Location = New System.Drawing.Point(385, 25)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.Size = New System.Drawing.Size(210, 25)
        Me.columnHeaderCell7.TabIndex = 6
        Me.columnHeaderCell7.UseVisualStyleBackColor = False
        Me.columnHeaderCell7.Value = "Address"
        Me.columnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell8.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell8.Location = New System.Drawing.Point(495, 0)
        Me.columnHeaderCell8.Name = "columnHeaderCell8"
        Me.columnHeaderCell8.Size = New System.Drawing.Size(100, 25)
        Me.columnHeaderCell8.TabIndex = 7
        Me.columnHeaderCell8.UseVisualStyleBackColor = False
        Me.columnHeaderCell8.Value = "PhoneNo"
        Me.textBoxCell1.DataField = "UserName"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(135, 21)
        Me.textBoxCell1.TabIndex = 0
        Me.textBoxCell2.DataField = "Initials"
        Me.textBoxCell2.Location = New System.Drawing.Point(50, 21)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(135, 21)
        Me.textBoxCell2.TabIndex = 1
        Me.textBoxCell3.DataField = "Company"
        Me.textBoxCell3.Location = New System.Drawing.Point(285, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell3.TabIndex = 3
        Me.numericUpDownCell1.DataField = "Department"
        Me.numericUpDownCell1.Location = New System.Drawing.Point(285, 21)
        Me.numericUpDownCell1.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.ShowSpinButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        cellStyle1.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.numericUpDownCell1.Style = cellStyle1
        Me.numericUpDownCell1.TabIndex = 4
        Me.comboBoxCell1.DataField = "Gender"
        Me.comboBoxCell1.Items.AddRange(New Object() {"F", "M"})
        Me.comboBoxCell1.Location = New System.Drawing.Point(185, 0)
        Me.comboBoxCell1.Name = "comboBoxCell1"
        Me.comboBoxCell1.ShowDropDownButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.comboBoxCell1.Size = New System.Drawing.Size(100, 42)
        Me.comboBoxCell1.TabIndex = 2
        Me.textBoxCell4.DataField = "Address1"
        Me.textBoxCell4.Location = New System.Drawing.Point(385, 21)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(210, 21)
        Me.textBoxCell4.TabIndex = 6
        Me.textBoxCell5.DataField = "PhoneNo"
        Me.textBoxCell5.Location = New System.Drawing.Point(495, 0)
        Me.textBoxCell5.Name = "textBoxCell5"
        Me.textBoxCell5.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell5.TabIndex = 7
        Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 42)
        Me.rowHeaderCell1.TabIndex = 8
        Me.rowHeaderCell1.UseVisualStyleBackColor = False
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.textBoxCell6.DataField = "EmployedDate"
        Me.textBoxCell6.Location = New System.Drawing.Point(385, 0)
        Me.textBoxCell6.Name = "textBoxCell6"
        Me.textBoxCell6.ShowDropDownButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.textBoxCell6.Size = New System.Drawing.Size(110, 21)
        cellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle2.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.textBoxCell6.Style = cellStyle2
        Me.textBoxCell6.TabIndex = 5
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellStyle3.BackColor = System.Drawing.SystemColors.Control
        cellStyle3.Border = border1
        cellStyle3.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle3.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle3.Format = ""
        cellStyle3.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellStyle3.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellStyle3.ImageAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        cellStyle3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle3.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellStyle3.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellStyle3.Margin = New System.Windows.Forms.Padding(0)
        cellStyle3.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle3.Padding = New System.Windows.Forms.Padding(0)
        cellStyle3.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle3.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle3.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellStyle3.TextAlign = CType(16, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        cellStyle3.TextAngle = 0.0!
        cellStyle3.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellStyle3.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        cellStyle3.TextIndent = 0
        cellStyle3.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle3.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle3.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle3
        cellStyle4.BackColor = System.Drawing.SystemColors.Control
        cellStyle4.Border = border2
        cellStyle4.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle4.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle4.Format = ""
        cellStyle4.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellStyle4.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellStyle4.ImageAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        cellStyle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle4.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellStyle4.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellStyle4.Margin = New System.Windows.Forms.Padding(0)
        cellStyle4.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle4.Padding = New System.Windows.Forms.Padding(0)
        cellStyle4.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle4.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle4.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellStyle4.TextAlign = CType(16, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        cellStyle4.TextAngle = 0.0!
        cellStyle4.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellStyle4.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        cellStyle4.TextIndent = 0
        cellStyle4.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle4.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle4.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.RowsDefaultHeaderCellStyle = cellStyle4
        Me.Width = 595
    End Sub

    Public Sub New()
        ' The base constructor runs first, so the inherited Row and ColumnHeaders can take the new
        ' cells.
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
End Namespace
