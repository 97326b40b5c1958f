Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
Partial Public NotInheritable Class HeaderDropDownTemplate
    Inherits Template
    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Windows Form Designer generated code"

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim dataGridViewCellStyle19 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle20 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle21 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle22 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle23 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle24 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle25 As CellStyle = New CellStyle()
        Dim dataGridViewCellStyle26 As CellStyle = New CellStyle()
        Dim border6 As Border = New Border()
        Dim dataGridViewCellStyle As CellStyle = New CellStyle()
        Dim border7 As Border = New Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Company = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.EmployedDate = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._Company = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._EmployedDate = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me._Company)
        Me.Row.Cells.Add(Me._EmployedDate)
        Me.Row.Height = 21
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.Company)
        Me.columnHeaderSection1.Cells.Add(Me.EmployedDate)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        ' 
        ' cornerHeaderCell1
        ' 
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        dataGridViewCellStyle19.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = dataGridViewCellStyle19
        Me.cornerHeaderCell1.TabIndex = 0
        Me.cornerHeaderCell1.UseVisualStyleBackColor = False
        ' 
        ' columnHeaderCell1
        ' 
        Me.columnHeaderCell1.GutterStyles = GutterStyles.None
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(136, 25)
        dataGridViewCellStyle20.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = dataGridViewCellStyle20
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.UseVisualStyleBackColor = False
        Me.columnHeaderCell1.Value = "UserName"
        ' 
        ' Company
        ' 
        Me.Company.GutterStyles = GutterStyles.None
        Me.Company.Location = New System.Drawing.Point(186, 0)
        Me.Company.Name = "Company"
        Me.Company.Size = New System.Drawing.Size(164, 25)
        dataGridViewCellStyle21.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me.Company.Style = dataGridViewCellStyle21
        Me.Company.TabIndex = 2
        Me.Company.UseVisualStyleBackColor = False
        Me.Company.Value = "Company"
        ' 
        ' EmployedDate
        ' 
        Me.EmployedDate.GutterStyles = GutterStyles.None
        Me.EmployedDate.Location = New System.Drawing.Point(350, 0)
        Me.EmployedDate.Name = "EmployedDate"
        Me.EmployedDate.Size = New System.Drawing.Size(208, 25)
        dataGridViewCellStyle22.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me.EmployedDate.Style = dataGridViewCellStyle22
        Me.EmployedDate.TabIndex = 3
        Me.EmployedDate.UseVisualStyleBackColor = False
        Me.EmployedDate.Value = "EmployedDate"
        ' 
        ' rowHeaderCell1
        ' 
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        dataGridViewCellStyle23.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = dataGridViewCellStyle23
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        ' 
        ' textBoxCell1
        ' 
        Me.textBoxCell1.DataField = "UserName"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(136, 21)
        Me.textBoxCell1.TabIndex = 1
        ' 
        ' _Company
        ' 
        Me._Company.DataField = "Company"
        Me._Company.Location = New System.Drawing.Point(186, 0)
        Me._Company.Name = "_Company"
        Me._Company.Size = New System.Drawing.Size(164, 21)
        dataGridViewCellStyle24.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me._Company.Style = dataGridViewCellStyle24
        Me._Company.TabIndex = 2
        ' 
        ' _EmployedDate
        ' 
        Me._EmployedDate.DataField = "EmployedDate"
        Me._EmployedDate.Location = New System.Drawing.Point(350, 0)
        Me._EmployedDate.Name = "_EmployedDate"
        Me._EmployedDate.ShowDropDownButton = CellButtonVisibility.ShowForCurrentRow
        Me._EmployedDate.Size = New System.Drawing.Size(208, 21)
        dataGridViewCellStyle25.ImeMode = Windows.Forms.ImeMode.Off
        dataGridViewCellStyle25.TextAlign = MultiRowContentAlignment.MiddleCenter
        Me._EmployedDate.Style = dataGridViewCellStyle25
        Me._EmployedDate.TabIndex = 3
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        dataGridViewCellStyle26.BackColor = Drawing.SystemColors.Control
        dataGridViewCellStyle26.Border = border6
        dataGridViewCellStyle26.DisabledBackColor = Drawing.SystemColors.Control
        dataGridViewCellStyle26.DisabledForeColor = Drawing.SystemColors.GrayText
        dataGridViewCellStyle26.Font = New Drawing.Font("Microsoft Sans Serif", 9F, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(128, Byte))
        dataGridViewCellStyle26.ForeColor = Drawing.SystemColors.WindowText
        dataGridViewCellStyle26.Format = ""
        dataGridViewCellStyle26.GradientDirection = CType((GradientDirection.Top Or GradientDirection.Left), GradientDirection)
        dataGridViewCellStyle26.GradientStyle = GradientStyle.BackwardDiagonal
        dataGridViewCellStyle26.ImageAlign = MultiRowContentAlignment.MiddleCenter
        dataGridViewCellStyle26.ImeMode = Windows.Forms.ImeMode.NoControl
        dataGridViewCellStyle26.ImeSentenceMode = ImeSentenceMode.Tag
        dataGridViewCellStyle26.LineAdjustment = LineAdjustment.[Default]
        dataGridViewCellStyle26.Margin = New Windows.Forms.Padding(0)
        dataGridViewCellStyle26.Multiline = MultiRowTriState.[True]
        dataGridViewCellStyle26.Padding = New Windows.Forms.Padding(0)
        dataGridViewCellStyle26.PatternColor = Drawing.SystemColors.WindowText
        dataGridViewCellStyle26.PatternStyle = MultiRowHatchStyle.Solid
        dataGridViewCellStyle26.SelectionBackColor = Drawing.SystemColors.Highlight
        dataGridViewCellStyle26.SelectionForeColor = Drawing.SystemColors.HighlightText
        dataGridViewCellStyle26.TextAdjustment = TextAdjustment.[Default]
        dataGridViewCellStyle26.TextAlign = MultiRowContentAlignment.MiddleLeft
        dataGridViewCellStyle26.TextAngle = 0F
        dataGridViewCellStyle26.TextEffect = TextEffect.Normal
        dataGridViewCellStyle26.TextImageRelation = MultiRowTextImageRelation.Beside
        dataGridViewCellStyle26.TextIndent = 0
        dataGridViewCellStyle26.TextVertical = MultiRowTriState.[False]
        dataGridViewCellStyle26.UseCompatibleTextRendering = MultiRowTriState.[False]
        dataGridViewCellStyle26.WordWrap = MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = dataGridViewCellStyle26
        dataGridViewCellStyle.BackColor = Drawing.SystemColors.Control
        dataGridViewCellStyle.Border = border7
        dataGridViewCellStyle.DisabledBackColor = Drawing.SystemColors.Control
        dataGridViewCellStyle.DisabledForeColor = Drawing.SystemColors.GrayText
        dataGridViewCellStyle.Font = New Drawing.Font("Microsoft Sans Serif", 9F, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(128, Byte))
        dataGridViewCellStyle.ForeColor = Drawing.SystemColors.WindowText
        dataGridViewCellStyle.Format = ""
        dataGridViewCellStyle.GradientDirection = CType((GradientDirection.Top Or GradientDirection.Left), GradientDirection)
        dataGridViewCellStyle.GradientStyle = GradientStyle.BackwardDiagonal
        dataGridViewCellStyle.ImageAlign = MultiRowContentAlignment.MiddleCenter
        dataGridViewCellStyle.ImeMode = Windows.Forms.ImeMode.NoControl
        dataGridViewCellStyle.ImeSentenceMode = ImeSentenceMode.Tag
        dataGridViewCellStyle.LineAdjustment = LineAdjustment.[Default]
        dataGridViewCellStyle.Margin = New Windows.Forms.Padding(0)
        dataGridViewCellStyle.Multiline = MultiRowTriState.[True]
        dataGridViewCellStyle.Padding = New Windows.Forms.Padding(0)
        dataGridViewCellStyle.PatternColor = Drawing.SystemColors.WindowText
        dataGridViewCellStyle.PatternStyle = MultiRowHatchStyle.Solid
        dataGridViewCellStyle.SelectionBackColor = Drawing.SystemColors.Highlight
        dataGridViewCellStyle.SelectionForeColor = Drawing.SystemColors.HighlightText
        dataGridViewCellStyle.TextAdjustment = TextAdjustment.[Default]
        dataGridViewCellStyle.TextAlign = MultiRowContentAlignment.MiddleLeft
        dataGridViewCellStyle.TextAngle = 0F
        dataGridViewCellStyle.TextEffect = TextEffect.Normal
        dataGridViewCellStyle.TextImageRelation = MultiRowTextImageRelation.Beside
        dataGridViewCellStyle.TextIndent = 0
        dataGridViewCellStyle.TextVertical = MultiRowTriState.[False]
        dataGridViewCellStyle.UseCompatibleTextRendering = MultiRowTriState.[False]
        dataGridViewCellStyle.WordWrap = MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = dataGridViewCellStyle
        Me.Width = 558
    End Sub

#End Region

    Private columnHeaderSection1 As ColumnHeaderSection
    Private rowHeaderCell1 As RowHeaderCell
    Private textBoxCell1 As TextBoxCell
    Private _Company As TextBoxCell
    Private _EmployedDate As DateTimePickerCell
    Private columnHeaderCell1 As ColumnHeaderCell
    Private Company As ColumnHeaderCell
    Private EmployedDate As ColumnHeaderCell
    Private cornerHeaderCell1 As CornerHeaderCell
End Class
End Namespace
