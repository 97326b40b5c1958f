Namespace Demo2008.Demo.Appearance
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class AlternationRowsTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'Template はコンポーネントの一覧をクリーニングするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer = Nothing

    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private comboBoxCell1 As GrapeCity.Win.MultiRow.ComboBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
    Private textBoxCell6 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell2 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell

    Private Sub InitializeComponent()
        Dim cellstyle12 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle10 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle15 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle9 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle13 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle14 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle2 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle3 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle4 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle1 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle5 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle6 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle7 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As New GrapeCity.Win.MultiRow.Border()
        Dim cellstyle8 As New GrapeCity.Win.MultiRow.CellStyle()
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
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.comboBoxCell1 = New GrapeCity.Win.MultiRow.ComboBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.textBoxCell6 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell2 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.comboBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.numericUpDownCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell2)
        Me.Row.Height = 42
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell7)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell8)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 50
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 50)
        cellstyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = cellstyle12
        Me.cornerHeaderCell1.TabIndex = 0
        Me.cornerHeaderCell1.UseVisualStyleBackColor = False
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(120, 25)
        cellstyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = cellstyle10
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.UseVisualStyleBackColor = False
        Me.columnHeaderCell1.Value = "UserName"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell2.Location = New System.Drawing.Point(50, 25)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(120, 25)
        cellstyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = cellstyle15
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.UseVisualStyleBackColor = False
        Me.columnHeaderCell2.Value = "Initials"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell3.Location = New System.Drawing.Point(170, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(48, 50)
        cellstyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = cellstyle9
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.UseVisualStyleBackColor = False
        Me.columnHeaderCell3.Value = "Gender"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell4.Location = New System.Drawing.Point(218, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(80, 50)
        cellstyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = cellstyle13
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.UseVisualStyleBackColor = False
        Me.columnHeaderCell4.Value = "Company"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.columnHeaderCell5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.columnHeaderCell5.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell5.Location = New System.Drawing.Point(298, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(80, 50)
        cellstyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = cellstyle14
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.UseVisualStyleBackColor = False
        Me.columnHeaderCell5.Value = "Department"
        '
        'columnHeaderCell6
        '
        Me.columnHeaderCell6.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell6.Location = New System.Drawing.Point(378, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(110, 50)
        cellstyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell6.Style = cellstyle2
        Me.columnHeaderCell6.TabIndex = 6
        Me.columnHeaderCell6.UseVisualStyleBackColor = False
        Me.columnHeaderCell6.Value = "EmployedDate"
        '
        'columnHeaderCell7
        '
        Me.columnHeaderCell7.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell7.Location = New System.Drawing.Point(488, 0)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.Size = New System.Drawing.Size(200, 50)
        cellstyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell7.Style = cellstyle3
        Me.columnHeaderCell7.TabIndex = 7
        Me.columnHeaderCell7.UseVisualStyleBackColor = False
        Me.columnHeaderCell7.Value = "Address"
        '
        'columnHeaderCell8
        '
        Me.columnHeaderCell8.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.[None]
        Me.columnHeaderCell8.Location = New System.Drawing.Point(688, 0)
        Me.columnHeaderCell8.Name = "columnHeaderCell8"
        Me.columnHeaderCell8.Size = New System.Drawing.Size(100, 50)
        cellstyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell8.Style = cellstyle4
        Me.columnHeaderCell8.TabIndex = 8
        Me.columnHeaderCell8.UseVisualStyleBackColor = False
        Me.columnHeaderCell8.Value = "PhoneNo"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 42)
        cellstyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = cellstyle1
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Initials"
        Me.textBoxCell2.Location = New System.Drawing.Point(50, 21)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(120, 21)
        Me.textBoxCell2.TabIndex = 2
        '
        'comboBoxCell1
        '
        Me.comboBoxCell1.DataField = "Gender"
        Me.comboBoxCell1.Items.AddRange(New Object() {"F", "M"})
        Me.comboBoxCell1.Location = New System.Drawing.Point(170, 0)
        Me.comboBoxCell1.Name = "comboBoxCell1"
        Me.comboBoxCell1.ShowDropDownButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.comboBoxCell1.Size = New System.Drawing.Size(48, 42)
        Me.comboBoxCell1.TabIndex = 3
        '
        'textBoxCell3
        '
        Me.textBoxCell3.DataField = "Company"
        Me.textBoxCell3.Location = New System.Drawing.Point(218, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(80, 42)
        Me.textBoxCell3.TabIndex = 4
        '
        'numericUpDownCell1
        '
        Me.numericUpDownCell1.DataField = "Department"
        Me.numericUpDownCell1.Location = New System.Drawing.Point(298, 0)
        Me.numericUpDownCell1.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.ShowSpinButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.numericUpDownCell1.Size = New System.Drawing.Size(80, 42)
        cellstyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.numericUpDownCell1.Style = cellstyle5
        Me.numericUpDownCell1.TabIndex = 5
        '
        'textBoxCell6
        '
        Me.textBoxCell6.DataField = "EmployedDate"
        Me.textBoxCell6.Location = New System.Drawing.Point(378, 0)
        Me.textBoxCell6.Name = "textBoxCell6"
        Me.textBoxCell6.ShowDropDownButton = CType(2, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.textBoxCell6.Size = New System.Drawing.Size(110, 42)
        cellstyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        cellstyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell6.Style = cellstyle6
        Me.textBoxCell6.TabIndex = 6
        '
        'textBoxCell4
        '
        Me.textBoxCell4.DataField = "Address1"
        Me.textBoxCell4.Location = New System.Drawing.Point(488, 0)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(200, 42)
        Me.textBoxCell4.TabIndex = 7
        '
        'textBoxCell5
        '
        Me.textBoxCell5.DataField = "PhoneNo"
        Me.textBoxCell5.Location = New System.Drawing.Point(688, 0)
        Me.textBoxCell5.Name = "textBoxCell5"
        Me.textBoxCell5.Size = New System.Drawing.Size(100, 42)
        Me.textBoxCell5.TabIndex = 8
        '
        'rowHeaderCell2
        '
        Me.rowHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell2.Location = New System.Drawing.Point(-96, 0)
        Me.rowHeaderCell2.Name = "rowHeaderCell2"
        Me.rowHeaderCell2.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell2.TabIndex = 17
        Me.rowHeaderCell2.UseVisualStyleBackColor = False
        Me.rowHeaderCell2.ValueFormat = "%1%"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "UserName"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(120, 21)
        Me.textBoxCell1.TabIndex = 1
        '
        'AlternationRowsTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellstyle8.BackColor = System.Drawing.SystemColors.Control
        cellstyle8.Border = Border1
        cellstyle8.DisabledBackColor = System.Drawing.SystemColors.Control
        cellstyle8.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellstyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle8.ForeColor = System.Drawing.SystemColors.WindowText
        cellstyle8.Format = ""
        cellstyle8.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellstyle8.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellstyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellstyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellstyle8.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellstyle8.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellstyle8.Margin = New System.Windows.Forms.Padding(0)
        cellstyle8.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        cellstyle8.Padding = New System.Windows.Forms.Padding(0)
        cellstyle8.PatternColor = System.Drawing.SystemColors.WindowText
        cellstyle8.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellstyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellstyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellstyle8.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellstyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellstyle8.TextAngle = 0.0!
        cellstyle8.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellstyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellstyle8.TextIndent = 0
        cellstyle8.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellstyle8.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellstyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = cellstyle8
        cellstyle7.BackColor = System.Drawing.SystemColors.Control
        cellstyle7.Border = Border2
        cellstyle7.DisabledBackColor = System.Drawing.SystemColors.Control
        cellstyle7.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellstyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle7.ForeColor = System.Drawing.SystemColors.WindowText
        cellstyle7.Format = ""
        cellstyle7.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellstyle7.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellstyle7.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellstyle7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellstyle7.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellstyle7.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellstyle7.Margin = New System.Windows.Forms.Padding(0)
        cellstyle7.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        cellstyle7.Padding = New System.Windows.Forms.Padding(0)
        cellstyle7.PatternColor = System.Drawing.SystemColors.WindowText
        cellstyle7.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellstyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellstyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellstyle7.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellstyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellstyle7.TextAngle = 0.0!
        cellstyle7.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellstyle7.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellstyle7.TextIndent = 0
        cellstyle7.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellstyle7.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellstyle7.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = cellstyle7
        Me.Width = 788
    End Sub

    ''' <summary>
    ''' AlternationRowsTemplateクラスのコンストラクタです。
    ''' </summary>
    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理は、InitializeComponent の呼び出しの後で追加します。
    End Sub

End Class
End Namespace
