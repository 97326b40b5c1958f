Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Data
Partial Public NotInheritable Class VirtualModeTemplate
    Inherits Template

    ''' <summary>
    ''' 必要なデザイナ変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary>
    ''' 使用されているリソースに後処理を実行します。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースが破棄される場合 true、破棄されない場合は false です。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub

    Private columnHeaderSection1 As ColumnHeaderSection
    Private rowHeaderCell1 As RowHeaderCell
    Private _firstName As TextBoxCell
    Private _lastName As TextBoxCell
    Private _phone As TextBoxCell
    Private cornerHeaderCell1 As CornerHeaderCell
    Private columnHeaderCell1 As ColumnHeaderCell
    Private columnHeaderCell2 As ColumnHeaderCell
    Private columnHeaderCell3 As ColumnHeaderCell

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Dim columnHeaderCellStyle3 As CellStyle = New CellStyle
        Dim columnHeaderCellStyle4 As CellStyle = New CellStyle
        Dim columnHeaderCellStyle5 As CellStyle = New CellStyle
        Dim textBoxCellStyle1 As CellStyle = New CellStyle
        Dim textBoxCellStyle2 As CellStyle = New CellStyle
        Dim textBoxCellStyle3 As CellStyle = New CellStyle
        Dim columnHeadersDefaultHeaderCellStyle1 As CellStyle = New CellStyle
        Dim border1 As Border = New Border
        Dim rowsDefaultHeaderCellStyle1 As CellStyle = New CellStyle
        Dim border2 As Border = New Border
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me._firstName = New GrapeCity.Win.MultiRow.TextBoxCell
        Me._lastName = New GrapeCity.Win.MultiRow.TextBoxCell
        Me._phone = New GrapeCity.Win.MultiRow.TextBoxCell
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me._firstName)
        Me.Row.Cells.Add(Me._lastName)
        Me.Row.Cells.Add(Me._phone)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
        columnHeaderCellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = columnHeaderCellStyle3
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "FirstName"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 25)
        columnHeaderCellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = columnHeaderCellStyle4
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "FamilyName"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
        columnHeaderCellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = columnHeaderCellStyle5
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "PhoneNo"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        '_firstName
        '
        Me._firstName.Location = New System.Drawing.Point(50, 0)
        Me._firstName.Name = "_firstName"
        Me._firstName.Size = New System.Drawing.Size(100, 21)
        textBoxCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me._firstName.Style = textBoxCellStyle1
        Me._firstName.TabIndex = 1
        '
        '_lastName
        '
        Me._lastName.Location = New System.Drawing.Point(150, 0)
        Me._lastName.Name = "_lastName"
        Me._lastName.Size = New System.Drawing.Size(100, 21)
        textBoxCellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me._lastName.Style = textBoxCellStyle2
        Me._lastName.TabIndex = 2
        '
        '_phone
        '
        Me._phone.Location = New System.Drawing.Point(250, 0)
        Me._phone.Name = "_phone"
        Me._phone.Size = New System.Drawing.Size(100, 21)
        textBoxCellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me._phone.Style = textBoxCellStyle3
        Me._phone.TabIndex = 3
        '
        'ColumnHeaders
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        '
        'ColumnHeadersDefaultHeaderCellStyle
        '
        columnHeadersDefaultHeaderCellStyle1.BackColor = System.Drawing.SystemColors.Control
        columnHeadersDefaultHeaderCellStyle1.Border = border1
        columnHeadersDefaultHeaderCellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        columnHeadersDefaultHeaderCellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        columnHeadersDefaultHeaderCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        columnHeadersDefaultHeaderCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        columnHeadersDefaultHeaderCellStyle1.Format = ""
        columnHeadersDefaultHeaderCellStyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        columnHeadersDefaultHeaderCellStyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        columnHeadersDefaultHeaderCellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        columnHeadersDefaultHeaderCellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        columnHeadersDefaultHeaderCellStyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None
        columnHeadersDefaultHeaderCellStyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Antialias
        columnHeadersDefaultHeaderCellStyle1.Margin = New System.Windows.Forms.Padding(0)
        columnHeadersDefaultHeaderCellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        columnHeadersDefaultHeaderCellStyle1.Padding = New System.Windows.Forms.Padding(0)
        columnHeadersDefaultHeaderCellStyle1.PatternColor = System.Drawing.SystemColors.WindowText
        columnHeadersDefaultHeaderCellStyle1.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        columnHeadersDefaultHeaderCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        columnHeadersDefaultHeaderCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        columnHeadersDefaultHeaderCellStyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Antialias
        columnHeadersDefaultHeaderCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        columnHeadersDefaultHeaderCellStyle1.TextAngle = 0.0!
        columnHeadersDefaultHeaderCellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        columnHeadersDefaultHeaderCellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        columnHeadersDefaultHeaderCellStyle1.TextIndent = 0
        columnHeadersDefaultHeaderCellStyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        columnHeadersDefaultHeaderCellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        columnHeadersDefaultHeaderCellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeadersDefaultHeaderCellStyle = columnHeadersDefaultHeaderCellStyle1
        '
        'RowsDefaultHeaderCellStyle
        '
        rowsDefaultHeaderCellStyle1.BackColor = System.Drawing.SystemColors.Control
        rowsDefaultHeaderCellStyle1.Border = border2
        rowsDefaultHeaderCellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        rowsDefaultHeaderCellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        rowsDefaultHeaderCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        rowsDefaultHeaderCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        rowsDefaultHeaderCellStyle1.Format = ""
        rowsDefaultHeaderCellStyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        rowsDefaultHeaderCellStyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid
        rowsDefaultHeaderCellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        rowsDefaultHeaderCellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        rowsDefaultHeaderCellStyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None
        rowsDefaultHeaderCellStyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Antialias
        rowsDefaultHeaderCellStyle1.Margin = New System.Windows.Forms.Padding(0)
        rowsDefaultHeaderCellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        rowsDefaultHeaderCellStyle1.Padding = New System.Windows.Forms.Padding(0)
        rowsDefaultHeaderCellStyle1.PatternColor = System.Drawing.SystemColors.WindowText
        rowsDefaultHeaderCellStyle1.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        rowsDefaultHeaderCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        rowsDefaultHeaderCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        rowsDefaultHeaderCellStyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Antialias
        rowsDefaultHeaderCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        rowsDefaultHeaderCellStyle1.TextAngle = 0.0!
        rowsDefaultHeaderCellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        rowsDefaultHeaderCellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        rowsDefaultHeaderCellStyle1.TextIndent = 0
        rowsDefaultHeaderCellStyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        rowsDefaultHeaderCellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.Inherit
        rowsDefaultHeaderCellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultHeaderCellStyle = rowsDefaultHeaderCellStyle1
        '
        'VirtualModeTemplate
        '
        Me.Width = 350

    End Sub

End Class
End Namespace
