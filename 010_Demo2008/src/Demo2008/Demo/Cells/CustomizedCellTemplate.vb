' Builds a designer-laid-out template with one 47-pixel row and a 25-pixel column header section
' above it. The row holds a row header 80 wide, an editable progress bar cell at x 80 (153 wide)
' and a CheckedListBoxCell at x 233 (217 wide). The header cells use the same offsets, for a total
' width of 450. The cell names set here are the keys the hosting control uses to set row values,
' and the list cell's Items come from the resource file.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Cells
    ''' <summary>
    ''' GcMultiRow template
    ''' </summary>
    <ToolboxItem(True)> _
    Public NotInheritable Class CustomizedCellTemplate
        Inherits Template
        Public Sub New()
            'This call is required by the Windows Form Designer.
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New ComponentResourceManager(GetType(CustomizedCellTemplate))
            Dim CellStyle1 As CellStyle = New CellStyle()
            Dim CellStyle2 As CellStyle = New CellStyle()
            Dim Border1 As Border = New Border()
            Me.rowHeaderCell1 = New RowHeaderCell()
            Me.columnHeaderSection1 = New ColumnHeaderSection()
            Me.cornerHeaderCell1 = New CornerHeaderCell()
            Me.columnHeaderCell1 = New ColumnHeaderCell()
            Me.columnHeaderCell2 = New ColumnHeaderCell()
            Me.editedProgressBarCell1 = New EditedProgressBarCell()
            Me.checkedListBoxCell1 = New CheckedListBoxCell()
            DirectCast(Me.Row, Section).Cells.Add(Me.rowHeaderCell1)
            DirectCast(Me.Row, Section).Cells.Add(Me.editedProgressBarCell1)
            DirectCast(Me.Row, Section).Cells.Add(Me.checkedListBoxCell1)
            Me.Row.Height = 47
            '
            'rowHeaderCell1
            '
            Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
            Me.rowHeaderCell1.Name = "rowHeaderCell1"
            Me.rowHeaderCell1.Size = New System.Drawing.Size(80, 47)
            Me.rowHeaderCell1.TabIndex = 5
            Me.rowHeaderCell1.ValueFormat = "%1%"
            '
            'columnHeaderSection1
            '
            DirectCast(Me.columnHeaderSection1, Section).Cells.Add(Me.cornerHeaderCell1)
            DirectCast(Me.columnHeaderSection1, Section).Cells.Add(Me.columnHeaderCell1)
            DirectCast(Me.columnHeaderSection1, Section).Cells.Add(Me.columnHeaderCell2)
            DirectCast(Me.columnHeaderSection1, Section).Height = 25
            Me.columnHeaderSection1.Name = "columnHeaderSection1"
            '
            'cornerHeaderCell1
            '
            Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
            Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
            Me.cornerHeaderCell1.Size = New System.Drawing.Size(80, 25)
            Me.cornerHeaderCell1.TabIndex = 0
            '
            'columnHeaderCell1
            '
            Me.columnHeaderCell1.Location = New System.Drawing.Point(80, 0)
            Me.columnHeaderCell1.Name = "columnHeaderCell1"
            Me.columnHeaderCell1.Size = New System.Drawing.Size(153, 25)
            Me.columnHeaderCell1.TabIndex = 1
            Me.columnHeaderCell1.Value = "Editable ProgressBarCell"
            '
            'columnHeaderCell2
            '
            Me.columnHeaderCell2.Location = New System.Drawing.Point(233, 0)
            Me.columnHeaderCell2.Name = "columnHeaderCell2"
            Me.columnHeaderCell2.Size = New System.Drawing.Size(217, 25)
            Me.columnHeaderCell2.TabIndex = 2
            Me.columnHeaderCell2.Value = "CheckedListBoxCell"
            '
            'editedProgressBarCell1
            '
            Me.editedProgressBarCell1.EditingCellFormattedValue = 0
            Me.editedProgressBarCell1.Location = New System.Drawing.Point(80, 0)
            Me.editedProgressBarCell1.Name = "editedProgressBarCell1"
            Me.editedProgressBarCell1.ReadOnly = False
            Me.editedProgressBarCell1.Size = New System.Drawing.Size(153, 47)
            Me.editedProgressBarCell1.TabIndex = 1
            '
            'checkedListBoxCell1
            '
            Me.checkedListBoxCell1.Items = DirectCast(resources.GetObject("checkedListBoxCell1.Items"), System.Collections.ArrayList)
            Me.checkedListBoxCell1.Location = New System.Drawing.Point(233, 0)
            Me.checkedListBoxCell1.Name = "checkedListBoxCell1"
            Me.checkedListBoxCell1.Size = New System.Drawing.Size(217, 47)
            CellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            CellStyle1.NullValue = "DoubleClick to edit"
            Me.checkedListBoxCell1.Style = CellStyle1
            Me.checkedListBoxCell1.TabIndex = 2
            Me.ColumnHeaders.AddRange(New ColumnHeaderSection() {Me.columnHeaderSection1})
            CellStyle2.BackColor = System.Drawing.SystemColors.Control
            CellStyle2.Border = Border1
            CellStyle2.DisabledBackColor = System.Drawing.SystemColors.Control
            CellStyle2.DisabledForeColor = System.Drawing.SystemColors.GrayText
            CellStyle2.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            CellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
            CellStyle2.Format = ""
            CellStyle2.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Top
            CellStyle2.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.[In]
            CellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
            CellStyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl
            CellStyle2.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.[On]
            CellStyle2.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Both
            CellStyle2.Margin = New Padding(0)
            CellStyle2.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            CellStyle2.Padding = New Padding(0)
            CellStyle2.PatternColor = System.Drawing.SystemColors.WindowText
            CellStyle2.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.Default
            CellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
            CellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
            CellStyle2.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Both
            CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
            CellStyle2.TextAngle = CType(0, Single)
            CellStyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
            CellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
            CellStyle2.TextIndent = CType(0, Short)
            CellStyle2.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
            CellStyle2.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
            CellStyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
            Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle2
            Me.Width = 450

        End Sub

        Private rowHeaderCell1 As RowHeaderCell
        Private columnHeaderSection1 As ColumnHeaderSection
        Private cornerHeaderCell1 As CornerHeaderCell
        Private columnHeaderCell1 As ColumnHeaderCell
        Private columnHeaderCell2 As ColumnHeaderCell
        Private editedProgressBarCell1 As EditedProgressBarCell
        Private checkedListBoxCell1 As CheckedListBoxCell

        ''' <summary> 
        ''' Required designer variable.
        ''' </summary>
        Private components As System.ComponentModel.IContainer = Nothing

        ''' <summary> 
        ''' Clean any resources being used.
        ''' </summary>
        ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' Disposes the designer container only on an explicit Dispose call, then always lets
            ' the base release its own resources.
            If disposing AndAlso (Not components Is Nothing) Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
