' Sets up a one-row grid template: a 25-pixel header band with a corner cell and six 100-pixel
' headers sits over a 21-pixel row of a row header and six text boxes. Each text box shares its X
' offset and width with the header above it.
Imports System.ComponentModel

Namespace Demo2008.Demo.Behavior
<ToolboxItem(True)> _
Public NotInheritable Class EditingStateTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()
        InitializeComponent()
    End Sub

    #Region "コンポーネント デザイナーで生成されたコード"

    ''' <summary>
    ''' The designer container is released only on an explicit dispose, and the base template is
    ''' then always given the chance to clean up.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    ''' <summary>
    ''' Only textBoxCell1 and textBoxCell2 bind to data fields (Display and Description), while
    ''' textBoxCell3 to textBoxCell6 stay unbound.
    ''' </summary>
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell

    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.textBoxCell3)
        Me.Row.Cells.Add(Me.textBoxCell4)
        Me.Row.Cells.Add(Me.textBoxCell5)
        Me.Row.Cells.Add(Me.textBoxCell6)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell5)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell6)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 25)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = CellStyle1
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 25)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = CellStyle2
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Display"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 25)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = CellStyle3
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "Description"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 25)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = CellStyle4
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Column1"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.Location = New System.Drawing.Point(350, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(100, 25)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = CellStyle5
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.Value = "Column2"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.Location = New System.Drawing.Point(450, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(100, 25)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = CellStyle6
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.Value = "Column3"
        '
        'columnHeaderCell6
        '
        Me.columnHeaderCell6.Location = New System.Drawing.Point(550, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(100, 25)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell6.Style = CellStyle7
        Me.columnHeaderCell6.TabIndex = 6
        Me.columnHeaderCell6.Value = "Column4"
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
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = CellStyle8
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell3
        '
        Me.textBoxCell3.Location = New System.Drawing.Point(250, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell3.TabIndex = 3
        '
        'textBoxCell4
        '
        Me.textBoxCell4.Location = New System.Drawing.Point(350, 0)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell4.TabIndex = 4
        '
        'textBoxCell5
        '
        Me.textBoxCell5.Location = New System.Drawing.Point(450, 0)
        Me.textBoxCell5.Name = "textBoxCell5"
        Me.textBoxCell5.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell5.TabIndex = 5
        '
        'textBoxCell6
        '
        Me.textBoxCell6.Location = New System.Drawing.Point(550, 0)
        Me.textBoxCell6.Name = "textBoxCell6"
        Me.textBoxCell6.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell6.TabIndex = 6
        '
        'EditingStateTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle9.BackColor = System.Drawing.SystemColors.Control
        CellStyle9.Border = Border1
        CellStyle9.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle9.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle9.Format = ""
        CellStyle9.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        CellStyle9.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        CellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle9.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        CellStyle9.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        CellStyle9.Margin = New System.Windows.Forms.Padding(0)
        CellStyle9.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        CellStyle9.Padding = New System.Windows.Forms.Padding(0)
        CellStyle9.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle9.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle9.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle9.TextAngle = 0.0!
        CellStyle9.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        CellStyle9.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        CellStyle9.TextIndent = 0
        CellStyle9.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        CellStyle9.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        CellStyle9.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle9
        CellStyle10.BackColor = System.Drawing.SystemColors.Control
        CellStyle10.Border = Border2
        CellStyle10.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle10.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle10.Format = ""
        CellStyle10.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        CellStyle10.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        CellStyle10.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle10.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        CellStyle10.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        CellStyle10.Margin = New System.Windows.Forms.Padding(0)
        CellStyle10.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        CellStyle10.Padding = New System.Windows.Forms.Padding(0)
        CellStyle10.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle10.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle10.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle10.TextAngle = 0.0!
        CellStyle10.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        CellStyle10.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        CellStyle10.TextIndent = 0
        CellStyle10.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        CellStyle10.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        CellStyle10.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.RowsDefaultHeaderCellStyle = CellStyle10
        Me.Width = 650

    End Sub

#End Region

End Class
End Namespace
