' Lays out a 350-pixel-wide MultiRow row: a 50-wide row header, then three 100-wide centered text
' cells, each under a 25-high header cell at the same x offset. The constructor builds this layout
' once.
Imports GrapeCity.Win.MultiRow
Imports System.ComponentModel

Namespace Demo2008.Demo.Data

<ToolboxItem(True)> _
Public NotInheritable Class UnboundTemplate
    Inherits Template

    Public Sub New()
        ' Fills the inherited Row and ColumnHeaders, so it must run before the template is used.
        Me.InitializeComponent()
    End Sub

#Region " Component Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Stays Nothing, because InitializeComponent never assigns it.
    ''' </summary>
    Private components As IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell

    Private Sub InitializeComponent()
        Dim textBoxCellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim textBoxCellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim textBoxCellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.textBoxCell3)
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
        textBoxCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = textBoxCellStyle1
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Column1"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 25)
        textBoxCellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = textBoxCellStyle2
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Column2"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
        textBoxCellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = textBoxCellStyle3
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Column3"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell1.Style = cellStyle1
        Me.textBoxCell1.TabIndex = 1
        '
        'textBoxCell2
        '
        Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(100, 21)
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell2.Style = cellStyle2
        Me.textBoxCell2.TabIndex = 2
        '
        'textBoxCell3
        '
        Me.textBoxCell3.Location = New System.Drawing.Point(250, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(100, 21)
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell3.Style = cellStyle3
        Me.textBoxCell3.TabIndex = 3
        '
        'ColumnHeaders
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        '
        'ColumnHeadersDefaultHeaderCellStyle
        '
        cellStyle4.BackColor = System.Drawing.SystemColors.Control
        cellStyle4.Border = border1
        cellStyle4.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle4.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle4.Format = ""
        cellStyle4.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        cellStyle4.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellStyle4.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle4.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal
        cellStyle4.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        cellStyle4.Margin = New System.Windows.Forms.Padding(0)
        cellStyle4.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        cellStyle4.Padding = New System.Windows.Forms.Padding(0)
        cellStyle4.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle4.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        cellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle4.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle4.TextAngle = 0.0!
        cellStyle4.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        cellStyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellStyle4.TextIndent = 0
        cellStyle4.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellStyle4.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellStyle4.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle4
        '
        'RowsDefaultHeaderCellStyle
        '
        cellStyle5.BackColor = System.Drawing.SystemColors.Control
        cellStyle5.Border = border2
        cellStyle5.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle5.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle5.Format = ""
        cellStyle5.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        cellStyle5.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellStyle5.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle5.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal
        cellStyle5.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        cellStyle5.Margin = New System.Windows.Forms.Padding(0)
        cellStyle5.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        cellStyle5.Padding = New System.Windows.Forms.Padding(0)
        cellStyle5.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle5.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        cellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle5.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle5.TextAngle = 0.0!
        cellStyle5.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        cellStyle5.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellStyle5.TextIndent = 0
        cellStyle5.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellStyle5.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        cellStyle5.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = cellStyle5
        Me.Width = 350
    End Sub

#End Region

End Class

End Namespace
