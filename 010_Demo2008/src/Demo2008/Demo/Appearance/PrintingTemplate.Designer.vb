Option Explicit On
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
    Partial Public NotInheritable Class PrintingTemplate
        Inherits GrapeCity.Win.MultiRow.Template

        'Note: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer = Nothing

        Private Sub InitializeComponent()

            Dim CellStyle1 As New GrapeCity.Win.MultiRow.CellStyle()
            Dim Border1 As New GrapeCity.Win.MultiRow.Border()
            Dim CellStyle2 As New GrapeCity.Win.MultiRow.CellStyle()
            Dim Border2 As New GrapeCity.Win.MultiRow.Border()
            Dim CellStyle3 As New GrapeCity.Win.MultiRow.CellStyle()
            Dim Border3 As New GrapeCity.Win.MultiRow.Border()
            Dim CellStyle4 As New GrapeCity.Win.MultiRow.CellStyle()
            Dim Border4 As New GrapeCity.Win.MultiRow.Border()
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
            Me.columnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
            Me.columnHeaderCell12 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
            Me.columnHeaderCell13 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
            Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
            Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
            Me.dateTimePickerCell2 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
            Me.textBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.numericUpDownCell2 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
            Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.textBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.textBoxCell8 = New GrapeCity.Win.MultiRow.TextBoxCell()
            Me.imageCell1 = New GrapeCity.Win.MultiRow.ImageCell()
            Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
            Me.columnHeaderSection2 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
            Me.labelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
            Me.columnFooterSection1 = New GrapeCity.Win.MultiRow.ColumnFooterSection()
            Me.printInfoCell1 = New GrapeCity.Win.MultiRow.PrintInfoCell()
            '
            'Row
            '
            Me.Row.Cells.Add(Me.rowHeaderCell1)
            Me.Row.Cells.Add(Me.imageCell1)
            Me.Row.Cells.Add(Me.textBoxCell1)
            Me.Row.Cells.Add(Me.textBoxCell2)
            Me.Row.Cells.Add(Me.textBoxCell3)
            Me.Row.Cells.Add(Me.numericUpDownCell1)
            Me.Row.Cells.Add(Me.dateTimePickerCell1)
            Me.Row.Cells.Add(Me.dateTimePickerCell2)
            Me.Row.Cells.Add(Me.textBoxCell4)
            Me.Row.Cells.Add(Me.textBoxCell5)
            Me.Row.Cells.Add(Me.textBoxCell6)
            Me.Row.Cells.Add(Me.numericUpDownCell2)
            Me.Row.Cells.Add(Me.textBoxCell7)
            Me.Row.Cells.Add(Me.textBoxCell8)
            Me.Row.Height = 42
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
            Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell8)
            Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell9)
            Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell10)
            Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell11)
            Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell12)
            Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell13)
            Me.columnHeaderSection1.Height = 50
            Me.columnHeaderSection1.Name = "columnHeaderSection1"
            '
            'cornerHeaderCell1
            '
            Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
            Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
            Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 50)
            Me.cornerHeaderCell1.TabIndex = 0
            '
            'columnHeaderCell1
            '
            Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
            Me.columnHeaderCell1.Name = "columnHeaderCell1"
            Me.columnHeaderCell1.Size = New System.Drawing.Size(62, 50)
            Me.columnHeaderCell1.TabIndex = 1
            Me.columnHeaderCell1.Value = "Photo"
            '
            'columnHeaderCell2
            '
            Me.columnHeaderCell2.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
            Me.columnHeaderCell2.Location = New System.Drawing.Point(112, 0)
            Me.columnHeaderCell2.Name = "columnHeaderCell2"
            Me.columnHeaderCell2.Size = New System.Drawing.Size(125, 25)
            Me.columnHeaderCell2.TabIndex = 2
            Me.columnHeaderCell2.Value = "UserName"
            '
            'columnHeaderCell3
            '
            Me.columnHeaderCell3.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
            Me.columnHeaderCell3.Location = New System.Drawing.Point(237, 0)
            Me.columnHeaderCell3.Name = "columnHeaderCell3"
            Me.columnHeaderCell3.Size = New System.Drawing.Size(161, 25)
            Me.columnHeaderCell3.TabIndex = 3
            Me.columnHeaderCell3.Value = "Initials"
            '
            'columnHeaderCell4
            '
            Me.columnHeaderCell4.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
            Me.columnHeaderCell4.Location = New System.Drawing.Point(398, 0)
            Me.columnHeaderCell4.Name = "columnHeaderCell4"
            Me.columnHeaderCell4.Size = New System.Drawing.Size(185, 25)
            Me.columnHeaderCell4.TabIndex = 4
            Me.columnHeaderCell4.Value = "Address1"
            '
            'columnHeaderCell5
            '
            Me.columnHeaderCell5.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
            Me.columnHeaderCell5.Location = New System.Drawing.Point(583, 0)
            Me.columnHeaderCell5.Name = "columnHeaderCell5"
            Me.columnHeaderCell5.Size = New System.Drawing.Size(80, 25)
            Me.columnHeaderCell5.TabIndex = 5
            Me.columnHeaderCell5.Value = "Department"
            '
            'columnHeaderCell6
            '
            Me.columnHeaderCell6.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
            Me.columnHeaderCell6.Location = New System.Drawing.Point(663, 0)
            Me.columnHeaderCell6.Name = "columnHeaderCell6"
            Me.columnHeaderCell6.Size = New System.Drawing.Size(106, 25)
            Me.columnHeaderCell6.TabIndex = 6
            Me.columnHeaderCell6.Value = "EmployedDate"
            '
            'columnHeaderCell7
            '
            Me.columnHeaderCell7.Location = New System.Drawing.Point(112, 25)
            Me.columnHeaderCell7.Name = "columnHeaderCell7"
            Me.columnHeaderCell7.Size = New System.Drawing.Size(125, 25)
            Me.columnHeaderCell7.TabIndex = 7
            Me.columnHeaderCell7.Value = "Birthday"
            '
            'columnHeaderCell8
            '
            Me.columnHeaderCell8.Location = New System.Drawing.Point(237, 25)
            Me.columnHeaderCell8.Name = "columnHeaderCell8"
            Me.columnHeaderCell8.Size = New System.Drawing.Size(61, 25)
            Me.columnHeaderCell8.TabIndex = 8
            Me.columnHeaderCell8.Value = "Gender"
            '
            'columnHeaderCell9
            '
            Me.columnHeaderCell9.Location = New System.Drawing.Point(298, 25)
            Me.columnHeaderCell9.Name = "columnHeaderCell9"
            Me.columnHeaderCell9.Size = New System.Drawing.Size(100, 25)
            Me.columnHeaderCell9.TabIndex = 9
            Me.columnHeaderCell9.Value = "Company"
            '
            'columnHeaderCell10
            '
            Me.columnHeaderCell10.Location = New System.Drawing.Point(398, 25)
            Me.columnHeaderCell10.Name = "columnHeaderCell10"
            Me.columnHeaderCell10.Size = New System.Drawing.Size(112, 25)
            Me.columnHeaderCell10.TabIndex = 10
            Me.columnHeaderCell10.Value = "ZipCode"
            '
            'columnHeaderCell11
            '
            Me.columnHeaderCell11.Location = New System.Drawing.Point(510, 25)
            Me.columnHeaderCell11.Name = "columnHeaderCell11"
            Me.columnHeaderCell11.Size = New System.Drawing.Size(73, 25)
            Me.columnHeaderCell11.TabIndex = 11
            Me.columnHeaderCell11.Value = "RegionCode"
            '
            'columnHeaderCell12
            '
            Me.columnHeaderCell12.Location = New System.Drawing.Point(583, 25)
            Me.columnHeaderCell12.Name = "columnHeaderCell12"
            Me.columnHeaderCell12.Size = New System.Drawing.Size(125, 25)
            Me.columnHeaderCell12.TabIndex = 12
            Me.columnHeaderCell12.Value = "PhoneNo"
            '
            'columnHeaderCell13
            '
            Me.columnHeaderCell13.Location = New System.Drawing.Point(708, 25)
            Me.columnHeaderCell13.Name = "columnHeaderCell13"
            Me.columnHeaderCell13.Size = New System.Drawing.Size(61, 25)
            Me.columnHeaderCell13.TabIndex = 13
            Me.columnHeaderCell13.Value = "ExtNo"
            '
            'textBoxCell1
            '
            Me.textBoxCell1.DataField = "UserName"
            Me.textBoxCell1.Location = New System.Drawing.Point(112, 0)
            Me.textBoxCell1.Name = "textBoxCell1"
            Me.textBoxCell1.Size = New System.Drawing.Size(125, 21)
            Me.textBoxCell1.TabIndex = 2
            '
            'textBoxCell2
            '
            Me.textBoxCell2.DataField = "Initials"
            Me.textBoxCell2.Location = New System.Drawing.Point(237, 0)
            Me.textBoxCell2.Name = "textBoxCell2"
            Me.textBoxCell2.Size = New System.Drawing.Size(161, 21)
            Me.textBoxCell2.TabIndex = 3
            '
            'textBoxCell4
            '
            Me.textBoxCell4.DataField = "Gender"
            Me.textBoxCell4.Location = New System.Drawing.Point(237, 21)
            Me.textBoxCell4.Name = "textBoxCell4"
            Me.textBoxCell4.Size = New System.Drawing.Size(61, 21)
            Me.textBoxCell4.TabIndex = 8
            '
            'textBoxCell5
            '
            Me.textBoxCell5.DataField = "Company"
            Me.textBoxCell5.Location = New System.Drawing.Point(298, 21)
            Me.textBoxCell5.Name = "textBoxCell5"
            Me.textBoxCell5.Size = New System.Drawing.Size(100, 21)
            Me.textBoxCell5.TabIndex = 9
            '
            'numericUpDownCell1
            '
            Me.numericUpDownCell1.DataField = "Department"
            Me.numericUpDownCell1.Location = New System.Drawing.Point(583, 0)
            Me.numericUpDownCell1.Name = "numericUpDownCell1"
            Me.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
            Me.numericUpDownCell1.TabIndex = 5
            '
            'dateTimePickerCell1
            '
            Me.dateTimePickerCell1.DataField = "EmployedDate"
            Me.dateTimePickerCell1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
            Me.dateTimePickerCell1.Location = New System.Drawing.Point(663, 0)
            Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
            Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
            Me.dateTimePickerCell1.Size = New System.Drawing.Size(106, 21)
            Me.dateTimePickerCell1.TabIndex = 6
            '
            'dateTimePickerCell2
            '
            Me.dateTimePickerCell2.DataField = "Birthday"
            Me.dateTimePickerCell2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
            Me.dateTimePickerCell2.Location = New System.Drawing.Point(112, 21)
            Me.dateTimePickerCell2.Name = "dateTimePickerCell2"
            Me.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
            Me.dateTimePickerCell2.Size = New System.Drawing.Size(125, 21)
            Me.dateTimePickerCell2.TabIndex = 7
            '
            'textBoxCell6
            '
            Me.textBoxCell6.DataField = "ZipCode"
            Me.textBoxCell6.Location = New System.Drawing.Point(398, 21)
            Me.textBoxCell6.Name = "textBoxCell6"
            Me.textBoxCell6.Size = New System.Drawing.Size(112, 21)
            Me.textBoxCell6.TabIndex = 10
            '
            'numericUpDownCell2
            '
            Me.numericUpDownCell2.DataField = "RegionCode"
            Me.numericUpDownCell2.Location = New System.Drawing.Point(510, 21)
            Me.numericUpDownCell2.Name = "numericUpDownCell2"
            Me.numericUpDownCell2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
            Me.numericUpDownCell2.Size = New System.Drawing.Size(73, 21)
            Me.numericUpDownCell2.TabIndex = 11
            '
            'textBoxCell3
            '
            Me.textBoxCell3.DataField = "Address1"
            Me.textBoxCell3.Location = New System.Drawing.Point(398, 0)
            Me.textBoxCell3.Name = "textBoxCell3"
            Me.textBoxCell3.Size = New System.Drawing.Size(185, 21)
            Me.textBoxCell3.TabIndex = 4
            '
            'textBoxCell7
            '
            Me.textBoxCell7.DataField = "PhoneNo"
            Me.textBoxCell7.Location = New System.Drawing.Point(583, 21)
            Me.textBoxCell7.Name = "textBoxCell7"
            Me.textBoxCell7.Size = New System.Drawing.Size(125, 21)
            Me.textBoxCell7.TabIndex = 12
            '
            'textBoxCell8
            '
            Me.textBoxCell8.DataField = "ExtNo"
            Me.textBoxCell8.Location = New System.Drawing.Point(708, 21)
            Me.textBoxCell8.Name = "textBoxCell8"
            Me.textBoxCell8.Size = New System.Drawing.Size(61, 21)
            Me.textBoxCell8.TabIndex = 13
            '
            'imageCell1
            '
            Me.imageCell1.DataField = "Photo"
            Me.imageCell1.Location = New System.Drawing.Point(50, 0)
            Me.imageCell1.Name = "imageCell1"
            Me.imageCell1.Size = New System.Drawing.Size(62, 42)
            Me.imageCell1.TabIndex = 1
            '
            'rowHeaderCell1
            '
            Me.rowHeaderCell1.DataField = "EmployeeId"
            Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
            Me.rowHeaderCell1.Name = "rowHeaderCell1"
            Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 42)
            Me.rowHeaderCell1.TabIndex = 0
            '
            'columnHeaderSection2
            '
            Me.columnHeaderSection2.Cells.Add(Me.labelCell1)
            Me.columnHeaderSection2.Height = 40
            Me.columnHeaderSection2.Name = "columnHeaderSection2"
            Me.columnHeaderSection2.Printable = True
            Me.columnHeaderSection2.Visible = False
            '
            'labelCell1
            '
            Me.labelCell1.Location = New System.Drawing.Point(0, 0)
            Me.labelCell1.Name = "labelCell1"
            Me.labelCell1.Size = New System.Drawing.Size(742, 40)
            Border1.Bottom = New GrapeCity.Win.MultiRow.Line(CType(13, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Blue)
            CellStyle1.Border = Border1
            CellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
            Me.labelCell1.Style = CellStyle1
            Me.labelCell1.TabIndex = 0
            Me.labelCell1.Value = "Employees info"
            '
            'columnFooterSection1
            '
            Me.columnFooterSection1.Cells.Add(Me.printInfoCell1)
            Me.columnFooterSection1.Height = 31
            Me.columnFooterSection1.Name = "columnFooterSection1"
            Me.columnFooterSection1.Printable = True
            Me.columnFooterSection1.Visible = False
            '
            'printInfoCell1
            '
            Me.printInfoCell1.FormatString = " {DateTime:MM/dd/yyyy}"
            Me.printInfoCell1.Location = New System.Drawing.Point(0, 0)
            Me.printInfoCell1.Name = "printInfoCell1"
            Me.printInfoCell1.Size = New System.Drawing.Size(769, 31)
            CellStyle2.Border = Border2
            CellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
            CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
            Me.printInfoCell1.Style = CellStyle2
            Me.printInfoCell1.TabIndex = 0
            '
            'ColumnFooters
            '
            Me.ColumnFooters.AddRange(New GrapeCity.Win.MultiRow.ColumnFooterSection() {Me.columnFooterSection1})
            '
            'ColumnHeaders
            '
            Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection2, Me.columnHeaderSection1})
            '
            'ColumnHeadersDefaultHeaderCellStyle
            '
            CellStyle3.BackColor = System.Drawing.SystemColors.Control
            CellStyle3.Border = Border3
            CellStyle3.DisabledBackColor = System.Drawing.SystemColors.Control
            CellStyle3.DisabledForeColor = System.Drawing.SystemColors.GrayText
            CellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            CellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
            CellStyle3.Format = ""
            CellStyle3.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
            CellStyle3.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Indicator
            CellStyle3.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
            CellStyle3.ImeMode = System.Windows.Forms.ImeMode.NoControl
            CellStyle3.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Phrase
            CellStyle3.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
            CellStyle3.Margin = New System.Windows.Forms.Padding(0)
            CellStyle3.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            CellStyle3.Padding = New System.Windows.Forms.Padding(0)
            CellStyle3.PatternColor = System.Drawing.SystemColors.WindowText
            CellStyle3.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
            CellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
            CellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
            CellStyle3.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
            CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
            CellStyle3.TextAngle = 0.0!
            CellStyle3.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
            CellStyle3.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
            CellStyle3.TextIndent = 0
            CellStyle3.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[Auto]
            CellStyle3.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[Auto]
            CellStyle3.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle3
            '
            'RowsDefaultHeaderCellStyle
            '
            CellStyle4.BackColor = System.Drawing.SystemColors.Control
            CellStyle4.Border = Border4
            CellStyle4.DisabledBackColor = System.Drawing.SystemColors.Control
            CellStyle4.DisabledForeColor = System.Drawing.SystemColors.GrayText
            CellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            CellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
            CellStyle4.Format = ""
            CellStyle4.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
            CellStyle4.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Indicator
            CellStyle4.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
            CellStyle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
            CellStyle4.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Phrase
            CellStyle4.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
            CellStyle4.Margin = New System.Windows.Forms.Padding(0)
            CellStyle4.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            CellStyle4.Padding = New System.Windows.Forms.Padding(0)
            CellStyle4.PatternColor = System.Drawing.SystemColors.WindowText
            CellStyle4.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
            CellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
            CellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
            CellStyle4.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
            CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
            CellStyle4.TextAngle = 0.0!
            CellStyle4.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
            CellStyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
            CellStyle4.TextIndent = 0
            CellStyle4.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[Auto]
            CellStyle4.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[Auto]
            CellStyle4.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            Me.RowsDefaultHeaderCellStyle = CellStyle4
            Me.Width = 769

        End Sub

        Public Sub New()
            Me.InitializeComponent()

        End Sub

        Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
        Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
        Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
        Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
        Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
        Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
        Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
        Private dateTimePickerCell2 As GrapeCity.Win.MultiRow.DateTimePickerCell
        Private textBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
        Private numericUpDownCell2 As GrapeCity.Win.MultiRow.NumericUpDownCell
        Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
        Private textBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
        Private textBoxCell8 As GrapeCity.Win.MultiRow.TextBoxCell
        Private imageCell1 As GrapeCity.Win.MultiRow.ImageCell
        Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell12 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell13 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
        Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
        Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
        Private columnHeaderSection2 As GrapeCity.Win.MultiRow.ColumnHeaderSection
        Private columnFooterSection1 As GrapeCity.Win.MultiRow.ColumnFooterSection
        Private labelCell1 As GrapeCity.Win.MultiRow.LabelCell
        Private printInfoCell1 As GrapeCity.Win.MultiRow.PrintInfoCell

    End Class

End Namespace
