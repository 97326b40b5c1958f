' Builds a MultiRow template with one header row and one data row: a row header followed by cells
' bound to the Display, Description and Value fields. Each data cell uses the same x offset and
' width as its column header cell (50/100, 150/150, 300/100), so the columns line up. The template
' width of 400 is the right edge of the last cell.
Namespace Demo2008.Demo.Layout
'''<summary>
'''ZoomTemplate のクラス
'''</summary>
<System.ComponentModel.ToolboxItem(True)>
Public NotInheritable Class ZoomTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell

    '''<summary>
    '''使用されているすべてのリソースをクリーンアップします。
    '''</summary>
    '''<param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'フォーム デザイナーで必要です。
    'デザイナーを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim SharedBorder1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim SharedBorder2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.numericUpDownCell1)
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
        Me.cornerHeaderCell1.TabIndex = 8
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
        Me.columnHeaderCell1.TabIndex = 0
        Me.columnHeaderCell1.Value = "Display"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(150, 25)
        Me.columnHeaderCell2.TabIndex = 1
        Me.columnHeaderCell2.Value = "Description"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(300, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
        Me.columnHeaderCell3.TabIndex = 2
        Me.columnHeaderCell3.Value = "Value"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell1.TabIndex = 8
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "Display"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell1.TabIndex = 9
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Description"
        Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(150, 21)
        Me.textBoxCell2.TabIndex = 10
        '
        'numericUpDownCell1
        '
        Me.numericUpDownCell1.DataField = "Value"
        Me.numericUpDownCell1.Location = New System.Drawing.Point(300, 0)
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.OnMouseEnter
        Me.numericUpDownCell1.Size = New System.Drawing.Size(100, 21)
        Me.numericUpDownCell1.TabIndex = 11
        '
        'ZoomTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle1.BackColor = System.Drawing.SystemColors.Control
        CellStyle1.Border = SharedBorder1
        CellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle1.Format = ""
        CellStyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        CellStyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None
        CellStyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        CellStyle1.Margin = New System.Windows.Forms.Padding(0)
        CellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle1.Padding = New System.Windows.Forms.Padding(0)
        CellStyle1.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle1.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        CellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.TextAngle = 0!
        CellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle1.TextIndent = 0
        CellStyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle1
        CellStyle2.BackColor = System.Drawing.SystemColors.Control
        CellStyle2.Border = SharedBorder2
        CellStyle2.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle2.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle2.Format = ""
        CellStyle2.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        CellStyle2.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle2.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None
        CellStyle2.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        CellStyle2.Margin = New System.Windows.Forms.Padding(0)
        CellStyle2.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle2.Padding = New System.Windows.Forms.Padding(0)
        CellStyle2.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle2.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        CellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle2.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAngle = 0!
        CellStyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle2.TextIndent = 0
        CellStyle2.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle2.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = CellStyle2
        Me.Width = 400

    End Sub

    ''' <summary>
    ''' The layout comes entirely from InitializeComponent, so every new instance gets the same
    ''' cells and styles.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
End Class
End Namespace
