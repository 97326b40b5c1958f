' Defines a MultiRow template with one data row and one column header section above it. The data
' row holds a row header and thirteen text box cells; the header section holds a corner cell and
' thirteen header cells labelled A to M. The constructor runs InitializeComponent, which creates
' every cell, adds it to its section and then sets its position, size and style. Each header cell
' has the same x-position and width as the text box below it. For example, J sits at 950 and is 90
' wide, so K starts at 1040, and M ends at the template width of 1340.
Namespace Demo2008.Demo.Behavior
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class ShortcutKeysTemplate
    Inherits GrapeCity.Win.MultiRow.Template

#Region "Component Designer generated code"

    ''' <summary>
    ''' Nothing is assigned to this container here, so Dispose checks it before disposing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private columnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell12 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell13 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell8 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell9 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell10 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell11 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell12 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell13 As GrapeCity.Win.MultiRow.TextBoxCell

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call (disposing is True), and only
        ' when it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base template always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Dim borderObject1 As GrapeCity.Win.MultiRow.Border
        Dim borderObject2 As GrapeCity.Win.MultiRow.Border
        Dim borderObject3 As GrapeCity.Win.MultiRow.Border
        Dim borderObject4 As GrapeCity.Win.MultiRow.Border
        Dim borderObject5 As GrapeCity.Win.MultiRow.Border
        Dim borderObject6 As GrapeCity.Win.MultiRow.Border
        Dim borderObject7 As GrapeCity.Win.MultiRow.Border
        Dim borderObject8 As GrapeCity.Win.MultiRow.Border
        Dim borderObject9 As GrapeCity.Win.MultiRow.Border
        Dim borderObject10 As GrapeCity.Win.MultiRow.Border
        Dim borderObject11 As GrapeCity.Win.MultiRow.Border
        Dim borderObject12 As GrapeCity.Win.MultiRow.Border
        Dim borderObject13 As GrapeCity.Win.MultiRow.Border
        Dim borderObject14 As GrapeCity.Win.MultiRow.Border
        Dim borderObject15 As GrapeCity.Win.MultiRow.Border
        Dim borderObject16 As GrapeCity.Win.MultiRow.Border
        Dim borderObject17 As GrapeCity.Win.MultiRow.Border
        Dim cellStyle1 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle2 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle3 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle4 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle5 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle6 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle7 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle8 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle9 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle10 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle11 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle12 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle13 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle14 As GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        borderObject13 = New GrapeCity.Win.MultiRow.Border
        Dim cellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        borderObject14 = New GrapeCity.Win.MultiRow.Border
        Dim cellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        borderObject9 = New GrapeCity.Win.MultiRow.Border
        Dim cellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        borderObject10 = New GrapeCity.Win.MultiRow.Border
        Dim cellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        borderObject11 = New GrapeCity.Win.MultiRow.Border
        cellStyle3 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject12 = New GrapeCity.Win.MultiRow.Border
        cellStyle4 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject8 = New GrapeCity.Win.MultiRow.Border
        cellStyle10 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject3 = New GrapeCity.Win.MultiRow.Border
        cellStyle11 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject1 = New GrapeCity.Win.MultiRow.Border
        cellStyle12 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject2 = New GrapeCity.Win.MultiRow.Border
        cellStyle13 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject4 = New GrapeCity.Win.MultiRow.Border
        cellStyle14 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject5 = New GrapeCity.Win.MultiRow.Border
        cellStyle1 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject6 = New GrapeCity.Win.MultiRow.Border
        cellStyle2 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject7 = New GrapeCity.Win.MultiRow.Border
        cellStyle5 = New GrapeCity.Win.MultiRow.CellStyle
        cellStyle7 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject15 = New GrapeCity.Win.MultiRow.Border
        cellStyle6 = New GrapeCity.Win.MultiRow.CellStyle
        cellStyle8 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject16 = New GrapeCity.Win.MultiRow.Border
        cellStyle9 = New GrapeCity.Win.MultiRow.CellStyle
        borderObject17 = New GrapeCity.Win.MultiRow.Border
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell
        Me.columnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell12 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.columnHeaderCell13 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell8 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.textBoxCell9 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell10 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell11 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell12 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.textBoxCell13 = New GrapeCity.Win.MultiRow.TextBoxCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell8)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell9)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell10)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell11)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell12)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell13)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell7)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell8)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell9)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell10)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell11)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell12)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell13)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 20
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell1.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(100, 20)
        borderObject13.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle15.Border = borderObject13
        Me.columnHeaderCell1.Style = cellStyle15
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.UseVisualStyleBackColor = False
        Me.columnHeaderCell1.Value = "A"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell2.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell2.Location = New System.Drawing.Point(150, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(100, 20)
        borderObject14.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle16.Border = borderObject14
        Me.columnHeaderCell2.Style = cellStyle16
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.UseVisualStyleBackColor = False
        Me.columnHeaderCell2.Value = "B"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell3.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell3.Location = New System.Drawing.Point(250, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(100, 20)
        borderObject9.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle17.Border = borderObject9
        Me.columnHeaderCell3.Style = cellStyle17
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.UseVisualStyleBackColor = False
        Me.columnHeaderCell3.Value = "C"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell4.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell4.Location = New System.Drawing.Point(350, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(100, 20)
        borderObject10.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle18.Border = borderObject10
        Me.columnHeaderCell4.Style = cellStyle18
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.UseVisualStyleBackColor = False
        Me.columnHeaderCell4.Value = "D"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.columnHeaderCell5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.columnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell5.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell5.Location = New System.Drawing.Point(450, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(100, 20)
        borderObject11.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle19.Border = borderObject11
        Me.columnHeaderCell5.Style = cellStyle19
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.UseVisualStyleBackColor = False
        Me.columnHeaderCell5.Value = "E"
        '
        'columnHeaderCell6
        '
        Me.columnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell6.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell6.Location = New System.Drawing.Point(550, 0)
        Me.columnHeaderCell6.Name = "columnHeaderCell6"
        Me.columnHeaderCell6.Size = New System.Drawing.Size(100, 20)
        borderObject12.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle3.Border = borderObject12
        Me.columnHeaderCell6.Style = cellStyle3
        Me.columnHeaderCell6.TabIndex = 6
        Me.columnHeaderCell6.UseVisualStyleBackColor = False
        Me.columnHeaderCell6.Value = "F"
        '
        'columnHeaderCell7
        '
        Me.columnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell7.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell7.Location = New System.Drawing.Point(650, 0)
        Me.columnHeaderCell7.Name = "columnHeaderCell7"
        Me.columnHeaderCell7.Size = New System.Drawing.Size(100, 20)
        borderObject8.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle4.Border = borderObject8
        Me.columnHeaderCell7.Style = cellStyle4
        Me.columnHeaderCell7.TabIndex = 7
        Me.columnHeaderCell7.UseVisualStyleBackColor = False
        Me.columnHeaderCell7.Value = "G"
        '
        'columnHeaderCell8
        '
        Me.columnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell8.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell8.Location = New System.Drawing.Point(750, 0)
        Me.columnHeaderCell8.Name = "columnHeaderCell8"
        Me.columnHeaderCell8.Size = New System.Drawing.Size(100, 20)
        borderObject3.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle10.Border = borderObject3
        Me.columnHeaderCell8.Style = cellStyle10
        Me.columnHeaderCell8.TabIndex = 8
        Me.columnHeaderCell8.UseVisualStyleBackColor = False
        Me.columnHeaderCell8.Value = "H"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 20)
        borderObject1.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle11.Border = borderObject1
        Me.cornerHeaderCell1.Style = cellStyle11
        Me.cornerHeaderCell1.TabIndex = 0
        Me.cornerHeaderCell1.UseVisualStyleBackColor = False
        '
        'columnHeaderCell9
        '
        Me.columnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell9.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell9.Location = New System.Drawing.Point(850, 0)
        Me.columnHeaderCell9.Name = "columnHeaderCell9"
        Me.columnHeaderCell9.Size = New System.Drawing.Size(100, 20)
        borderObject2.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle12.Border = borderObject2
        Me.columnHeaderCell9.Style = cellStyle12
        Me.columnHeaderCell9.TabIndex = 9
        Me.columnHeaderCell9.UseVisualStyleBackColor = False
        Me.columnHeaderCell9.Value = "I"
        '
        'columnHeaderCell10
        '
        Me.columnHeaderCell10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.columnHeaderCell10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.columnHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell10.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell10.Location = New System.Drawing.Point(950, 0)
        Me.columnHeaderCell10.Name = "columnHeaderCell10"
        Me.columnHeaderCell10.Size = New System.Drawing.Size(90, 20)
        borderObject4.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle13.Border = borderObject4
        Me.columnHeaderCell10.Style = cellStyle13
        Me.columnHeaderCell10.TabIndex = 10
        Me.columnHeaderCell10.UseVisualStyleBackColor = False
        Me.columnHeaderCell10.Value = "J"
        '
        'columnHeaderCell11
        '
        Me.columnHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell11.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell11.Location = New System.Drawing.Point(1040, 0)
        Me.columnHeaderCell11.Name = "columnHeaderCell11"
        Me.columnHeaderCell11.Size = New System.Drawing.Size(100, 20)
        borderObject5.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle14.Border = borderObject5
        Me.columnHeaderCell11.Style = cellStyle14
        Me.columnHeaderCell11.TabIndex = 11
        Me.columnHeaderCell11.UseVisualStyleBackColor = False
        Me.columnHeaderCell11.Value = "K"
        '
        'columnHeaderCell12
        '
        Me.columnHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell12.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell12.Location = New System.Drawing.Point(1140, 0)
        Me.columnHeaderCell12.Name = "columnHeaderCell12"
        Me.columnHeaderCell12.Size = New System.Drawing.Size(100, 20)
        borderObject6.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle1.Border = borderObject6
        Me.columnHeaderCell12.Style = cellStyle1
        Me.columnHeaderCell12.TabIndex = 12
        Me.columnHeaderCell12.UseVisualStyleBackColor = False
        Me.columnHeaderCell12.Value = "L"
        '
        'columnHeaderCell13
        '
        Me.columnHeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell13.GutterStyles = CType(0, GrapeCity.Win.MultiRow.GutterStyles)
        Me.columnHeaderCell13.Location = New System.Drawing.Point(1240, 0)
        Me.columnHeaderCell13.Name = "columnHeaderCell13"
        Me.columnHeaderCell13.Size = New System.Drawing.Size(100, 20)
        borderObject7.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle2.Border = borderObject7
        Me.columnHeaderCell13.Style = cellStyle2
        Me.columnHeaderCell13.TabIndex = 13
        Me.columnHeaderCell13.UseVisualStyleBackColor = False
        Me.columnHeaderCell13.Value = "M"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell1.TabIndex = 1
        '
        'textBoxCell2
        '
        Me.textBoxCell2.Location = New System.Drawing.Point(150, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell2.TabIndex = 2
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
        cellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.textBoxCell6.Style = cellStyle5
        Me.textBoxCell6.TabIndex = 6
        '
        'textBoxCell7
        '
        Me.textBoxCell7.Location = New System.Drawing.Point(650, 0)
        Me.textBoxCell7.Name = "textBoxCell7"
        Me.textBoxCell7.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell7.TabIndex = 7
        '
        'textBoxCell8
        '
        Me.textBoxCell8.Location = New System.Drawing.Point(750, 0)
        Me.textBoxCell8.Name = "textBoxCell8"
        Me.textBoxCell8.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell8.TabIndex = 8
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        borderObject15.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Silver)
        cellStyle7.Border = borderObject15
        Me.rowHeaderCell1.Style = cellStyle7
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.UseVisualStyleBackColor = False
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'textBoxCell9
        '
        Me.textBoxCell9.Location = New System.Drawing.Point(850, 0)
        Me.textBoxCell9.Name = "textBoxCell9"
        Me.textBoxCell9.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell9.TabIndex = 9
        '
        'textBoxCell10
        '
        Me.textBoxCell10.Location = New System.Drawing.Point(950, 0)
        Me.textBoxCell10.Name = "textBoxCell10"
        Me.textBoxCell10.Size = New System.Drawing.Size(90, 21)
        cellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.textBoxCell10.Style = cellStyle6
        Me.textBoxCell10.TabIndex = 10
        '
        'textBoxCell11
        '
        Me.textBoxCell11.Location = New System.Drawing.Point(1040, 0)
        Me.textBoxCell11.Name = "textBoxCell11"
        Me.textBoxCell11.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell11.TabIndex = 11
        '
        'textBoxCell12
        '
        Me.textBoxCell12.Location = New System.Drawing.Point(1140, 0)
        Me.textBoxCell12.Name = "textBoxCell12"
        Me.textBoxCell12.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell12.TabIndex = 12
        '
        'textBoxCell13
        '
        Me.textBoxCell13.Location = New System.Drawing.Point(1240, 0)
        Me.textBoxCell13.Name = "textBoxCell13"
        Me.textBoxCell13.Size = New System.Drawing.Size(100, 21)
        Me.textBoxCell13.TabIndex = 13
        '
        'ColumnHeaders
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        '
        'ColumnHeadersDefaultHeaderCellStyle
        '
        cellStyle8.BackColor = System.Drawing.SystemColors.Control
        cellStyle8.Border = borderObject16
        cellStyle8.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle8.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle8.Format = ""
        cellStyle8.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellStyle8.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle8.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellStyle8.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellStyle8.Margin = New System.Windows.Forms.Padding(0)
        cellStyle8.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle8.Padding = New System.Windows.Forms.Padding(0)
        cellStyle8.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle8.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle8.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle8.TextAngle = 0.0!
        cellStyle8.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellStyle8.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        cellStyle8.TextIndent = 0
        cellStyle8.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle8.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle8.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.ColumnHeadersDefaultHeaderCellStyle = cellStyle8
        '
        'RowsDefaultHeaderCellStyle
        '
        cellStyle9.BackColor = System.Drawing.SystemColors.Control
        cellStyle9.Border = borderObject17
        cellStyle9.DisabledBackColor = System.Drawing.SystemColors.Control
        cellStyle9.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        cellStyle9.Format = ""
        cellStyle9.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        cellStyle9.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        cellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellStyle9.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        cellStyle9.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        cellStyle9.Margin = New System.Windows.Forms.Padding(0)
        cellStyle9.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle9.Padding = New System.Windows.Forms.Padding(0)
        cellStyle9.PatternColor = System.Drawing.SystemColors.WindowText
        cellStyle9.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        cellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellStyle9.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellStyle9.TextAngle = 0.0!
        cellStyle9.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        cellStyle9.TextImageRelation = CType(0, GrapeCity.Win.MultiRow.MultiRowTextImageRelation)
        cellStyle9.TextIndent = 0
        cellStyle9.TextVertical = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle9.UseCompatibleTextRendering = CType(2, GrapeCity.Win.MultiRow.MultiRowTriState)
        cellStyle9.WordWrap = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.RowsDefaultHeaderCellStyle = cellStyle9
        '
        'ShortcutKeysTemplate
        '
        Me.Width = 1340

    End Sub 'InitializeComponent

#End Region

    ''' <summary>
    ''' Every cell field stays Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
