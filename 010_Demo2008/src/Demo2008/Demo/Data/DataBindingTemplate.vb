' Defines a designer-built MultiRow template with a 50-wide row header and three 100-wide data
' cells. The cells are bound to the Display, Description and Value fields, each under a same-X
' column header. The header and row default styles differ only in instance.
Imports GrapeCity.Win.MultiRow
Imports System.Drawing

Namespace Demo2008.Demo.Data
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class DataBindingTemplate
    Inherits Template

    'DataBindingTemplate はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not when finalizing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Dim cellstyle1 As CellStyle = New CellStyle
        Dim cellstyle2 As CellStyle = New CellStyle
        Dim cellstyle3 As CellStyle = New CellStyle
        Dim cellstyle4 As CellStyle = New CellStyle
        Dim border1 As Border = New Border
        Dim cellstyle5 As CellStyle = New CellStyle
        Dim border2 As Border = New Border
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell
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
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
        cellstyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = cellstyle1
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Display"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 25)
        cellstyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = cellstyle2
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Description"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
        cellstyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = cellstyle3
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Value"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "Display"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell1.TabIndex = 1
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "Description"
        Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell2.TabIndex = 2
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'numericUpDownCell1
        '
        Me.numericUpDownCell1.DataField = "Value"
        Me.numericUpDownCell1.Location = New System.Drawing.Point(250, 0)
        Me.numericUpDownCell1.Name = "numericUpDownCell1"
        Me.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.numericUpDownCell1.Size = New System.Drawing.Size(100, 21)
        Me.numericUpDownCell1.TabIndex = 3
        '
        'Me
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellstyle4.BackColor = System.Drawing.SystemColors.Control
        cellstyle4.Border = border1
        cellstyle4.DisabledBackColor = System.Drawing.SystemColors.Control
        cellstyle4.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellstyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle4.ForeColor = System.Drawing.SystemColors.WindowText
        cellstyle4.Format = ""
        cellstyle4.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.DiagonalRight
        cellstyle4.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellstyle4.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellstyle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellstyle4.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.GetImeStatus
        cellstyle4.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Unspecified
        cellstyle4.Margin = New System.Windows.Forms.Padding(0)
        cellstyle4.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        cellstyle4.Padding = New System.Windows.Forms.Padding(0)
        cellstyle4.PatternColor = System.Drawing.SystemColors.WindowText
        cellstyle4.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        cellstyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellstyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellstyle4.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Unspecified
        cellstyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellstyle4.TextAngle = 0.0!
        cellstyle4.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Unspecified
        cellstyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Unspecified
        cellstyle4.TextIndent = 0
        cellstyle4.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.Empty
        cellstyle4.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.Empty
        cellstyle4.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeadersDefaultHeaderCellStyle = cellstyle4
        cellstyle5.BackColor = System.Drawing.SystemColors.Control
        cellstyle5.Border = border2
        cellstyle5.DisabledBackColor = System.Drawing.SystemColors.Control
        cellstyle5.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellstyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle5.ForeColor = System.Drawing.SystemColors.WindowText
        cellstyle5.Format = ""
        cellstyle5.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.DiagonalRight
        cellstyle5.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellstyle5.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellstyle5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellstyle5.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.GetImeStatus
        cellstyle5.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Unspecified
        cellstyle5.Margin = New System.Windows.Forms.Padding(0)
        cellstyle5.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        cellstyle5.Padding = New System.Windows.Forms.Padding(0)
        cellstyle5.PatternColor = System.Drawing.SystemColors.WindowText
        cellstyle5.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        cellstyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellstyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellstyle5.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Unspecified
        cellstyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellstyle5.TextAngle = 0.0!
        cellstyle5.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Unspecified
        cellstyle5.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Unspecified
        cellstyle5.TextIndent = 0
        cellstyle5.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.Empty
        cellstyle5.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.Empty
        cellstyle5.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultHeaderCellStyle = cellstyle5
        Me.Width = 350

    End Sub

#Region "Constructors"

    ''' <summary>
    ''' The base constructor runs first, so InitializeComponent can add cells to the template's Row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

#End Region

#Region "Column Headers"

    ''' <summary>
    ''' Header cells share X positions 0, 50, 150 and 250 with the row cells below them.
    ''' </summary>
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell

#End Region

#Region "Row"

    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell

#End Region

End Class
End Namespace
