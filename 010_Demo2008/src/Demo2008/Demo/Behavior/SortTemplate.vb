' Lays out the MultiRow template for the sort demo. Each row holds a row header, a numeric
' CompanyNo cell, and two text cells bound to CompanyName and ZipCode. A single header row holds
' three captioned cells, and each one sits exactly above a data cell because it has the same X
' position and width.
Namespace Demo2008.Demo.Behavior
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class SortTemplate

    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()

        ' 設計時のコントロール配置
        ' コンポーネントの初期化
        InitializeComponent()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' components is only ever initialised to Nothing in the shown code, so the check keeps
        ' disposal from failing when no designer components exist.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(disposing)

    End Sub

#Region "セルの配置"
    '重要: 次のプロシージャは Template Designer に必要です
    'Template Designer を使用して変更できます
    'コード エディタを使用して変更しないでください。 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Column1 As GrapeCity.Win.MultiRow.HeaderDropDownList = New GrapeCity.Win.MultiRow.HeaderDropDownList
        Dim DropDownSortItem1 As GrapeCity.Win.MultiRow.DropDownSortItem = New GrapeCity.Win.MultiRow.DropDownSortItem
        Dim DropDownSortItem2 As GrapeCity.Win.MultiRow.DropDownSortItem = New GrapeCity.Win.MultiRow.DropDownSortItem
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell
        Me.defaultSortColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.stringLengthSortColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.colorSortColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.CompanyName = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.ZipCode = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.CompanyNo = New GrapeCity.Win.MultiRow.NumericUpDownCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.CompanyNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.CompanyName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ZipCode)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.defaultSortColumnHeaderCell)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.stringLengthSortColumnHeaderCell)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.colorSortColumnHeaderCell)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        Me.cornerHeaderCell1.TabIndex = 8
        '
        'defaultSortColumnHeaderCell
        '
        Column1.CellIndex = 1
        DropDownSortItem2.SortOrder = System.Windows.Forms.SortOrder.Descending
        Column1.Items.Add(DropDownSortItem1)
        Column1.Items.Add(DropDownSortItem2)
        Me.defaultSortColumnHeaderCell.DropDownList = Column1
        Me.defaultSortColumnHeaderCell.Location = New System.Drawing.Point(50, 0)
        Me.defaultSortColumnHeaderCell.Name = "defaultSortColumnHeaderCell"
        Me.defaultSortColumnHeaderCell.Size = New System.Drawing.Size(130, 25)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.defaultSortColumnHeaderCell.Style = CellStyle8
        Me.defaultSortColumnHeaderCell.TabIndex = 0
        Me.defaultSortColumnHeaderCell.Value = "Click to sort by default"
        '
        'stringLengthSortColumnHeaderCell
        '
        Me.stringLengthSortColumnHeaderCell.Location = New System.Drawing.Point(180, 0)
        Me.stringLengthSortColumnHeaderCell.Name = "stringLengthSortColumnHeaderCell"
        Me.stringLengthSortColumnHeaderCell.Size = New System.Drawing.Size(228, 25)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.stringLengthSortColumnHeaderCell.Style = CellStyle9
        Me.stringLengthSortColumnHeaderCell.TabIndex = 1
        Me.stringLengthSortColumnHeaderCell.Value = "Click to sort by text length"
        '
        'colorSortColumnHeaderCell
        '
        Me.colorSortColumnHeaderCell.Location = New System.Drawing.Point(408, 0)
        Me.colorSortColumnHeaderCell.Name = "colorSortColumnHeaderCell"
        Me.colorSortColumnHeaderCell.Size = New System.Drawing.Size(150, 25)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.colorSortColumnHeaderCell.Style = CellStyle10
        Me.colorSortColumnHeaderCell.TabIndex = 2
        Me.colorSortColumnHeaderCell.Value = "Click to sort by backcolor"
        '
        'CompanyName
        '
        Me.CompanyName.DataField = "CompanyName"
        Me.CompanyName.Location = New System.Drawing.Point(180, 0)
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.Size = New System.Drawing.Size(228, 21)
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.CompanyName.Style = CellStyle11
        Me.CompanyName.TabIndex = 1
        '
        'ZipCode
        '
        Me.ZipCode.DataField = "ZipCode"
        Me.ZipCode.Location = New System.Drawing.Point(408, 0)
        Me.ZipCode.Name = "ZipCode"
        Me.ZipCode.Size = New System.Drawing.Size(150, 21)
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.ZipCode.Style = CellStyle12
        Me.ZipCode.TabIndex = 2
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell1.TabIndex = 8
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'CompanyNo
        '
        Me.CompanyNo.DataField = "CompanyNo"
        Me.CompanyNo.Location = New System.Drawing.Point(50, 0)
        Me.CompanyNo.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CompanyNo.Name = "CompanyNo"
        Me.CompanyNo.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Show
        Me.CompanyNo.Size = New System.Drawing.Size(130, 21)
        CellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.CompanyNo.Style = CellStyle13
        Me.CompanyNo.TabIndex = 0
        '
        'Template
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle14.BackColor = System.Drawing.SystemColors.Control
        CellStyle14.Border = Border3
        CellStyle14.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle14.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle14.Format = ""
        CellStyle14.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.TopToBottom
        CellStyle14.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Normal
        CellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle14.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Off
        CellStyle14.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.FontHeight
        CellStyle14.Margin = New System.Windows.Forms.Padding(0)
        CellStyle14.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle14.Padding = New System.Windows.Forms.Padding(0)
        CellStyle14.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle14.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle14.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Character
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle14.TextAngle = 0.0!
        CellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal
        CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Default
        CellStyle14.TextIndent = 0
        CellStyle14.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle14.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle14
        CellStyle15.BackColor = System.Drawing.SystemColors.Control
        CellStyle15.Border = Border4
        CellStyle15.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle15.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle15.Format = ""
        CellStyle15.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.TopToBottom
        CellStyle15.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Normal
        CellStyle15.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle15.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Off
        CellStyle15.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.FontHeight
        CellStyle15.Margin = New System.Windows.Forms.Padding(0)
        CellStyle15.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle15.Padding = New System.Windows.Forms.Padding(0)
        CellStyle15.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle15.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle15.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Character
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextAngle = 0.0!
        CellStyle15.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal
        CellStyle15.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Default
        CellStyle15.TextIndent = 0
        CellStyle15.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle15.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle15.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultHeaderCellStyle = CellStyle15
        Me.Width = 558

    End Sub
#End Region

    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private defaultSortColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private stringLengthSortColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private colorSortColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private CompanyName As GrapeCity.Win.MultiRow.TextBoxCell
    ''' <summary>
    ''' InitializeComponent adds the row cells as row header, CompanyNo, CompanyName, ZipCode, which
    ''' puts ZipCode at position 3; SortUserControl reads that position by number.
    ''' </summary>
    Private ZipCode As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private CompanyNo As GrapeCity.Win.MultiRow.NumericUpDownCell
End Class
End Namespace
