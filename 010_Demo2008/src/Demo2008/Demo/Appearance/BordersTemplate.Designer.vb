Namespace Demo2008.Demo.Appearance
<System.ComponentModel.ToolboxItem(True)>
Public NotInheritable Class BordersTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    ''' <summary> 
    ''' 必要なデザイナー変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private rowHeaderCell2 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell17 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell18 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell5 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell19 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell20 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell24 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell8 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell9 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell10 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell11 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell12 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell13 As GrapeCity.Win.MultiRow.TextBoxCell
    Private experimentCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell21 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell22 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell23 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private rowHeaderCell９ As GrapeCity.Win.MultiRow.RowHeaderCell
    Private ownerDrawCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private ownerDrawCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private ownerDrawCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell3 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell14 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell15 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell16 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell4 As GrapeCity.Win.MultiRow.RowHeaderCell

    ''' <summary> 
    ''' 使用されているリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージド リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary> 
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    ''' コード エディターで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Dim border22 As GrapeCity.Win.MultiRow.Border
        Dim CornerHeaderCell1CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim ColumnHeaderCell1CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RowHeaderCell2CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim NormalBorderCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim threeDBorder1 As GrapeCity.Win.MultiRow.ThreeDBorder = New GrapeCity.Win.MultiRow.ThreeDBorder()
        Dim _3DBorderCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim threeDBorder2 As GrapeCity.Win.MultiRow.ThreeDBorder = New GrapeCity.Win.MultiRow.ThreeDBorder()
        Dim CustomLineTextBoxCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder1 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim RowHeaderCell5CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorderXTextBoxCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder2 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim RoundedBorderYTextBoxCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder3 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim RoundedBorderCLTextBoxCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CrossLinedOutlineCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CLRightCornerRadiusCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CLTopCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CLLeftCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CLRightCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CLBottomCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CLDiagonalUpCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CLDiagonalDownCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim experimentCellBorder As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim experimentCellCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder4 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim BorderTopLeftRightCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder5 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim BorderBottomLeftRightTopCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder6 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim BorderTouchCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim DoubleOutlineCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim ThinCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim MediumCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim ThickCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RowHeaderCell1CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RowHeaderCell９CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border43 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim OwnerDrawCell1CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border44 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim OwnerDrawCell2CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border45 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim OwnerDrawCell3CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RowHeaderCell3CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CrossBorderCellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border46 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CrossBorderCellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border47 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CrossBorderCellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border48 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim RowHeaderCell4CellStyle As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border49 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim border64 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.rowHeaderCell2 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell17 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell18 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell5 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell19 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell20 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell24 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell8 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell9 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell10 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell11 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell12 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell13 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.experimentCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell21 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell22 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell23 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell９ = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.ownerDrawCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.ownerDrawCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.ownerDrawCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell3 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell14 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell15 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell16 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell4 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.experimentCell)
        Me.Row.Cells.Add(Me.rowHeaderCell2)
        Me.Row.Cells.Add(Me.textBoxCell1)
        Me.Row.Cells.Add(Me.textBoxCell2)
        Me.Row.Cells.Add(Me.textBoxCell3)
        Me.Row.Cells.Add(Me.textBoxCell4)
        Me.Row.Cells.Add(Me.textBoxCell5)
        Me.Row.Cells.Add(Me.textBoxCell6)
        Me.Row.Cells.Add(Me.textBoxCell7)
        Me.Row.Cells.Add(Me.textBoxCell8)
        Me.Row.Cells.Add(Me.textBoxCell9)
        Me.Row.Cells.Add(Me.textBoxCell10)
        Me.Row.Cells.Add(Me.textBoxCell11)
        Me.Row.Cells.Add(Me.textBoxCell12)
        Me.Row.Cells.Add(Me.textBoxCell13)
        Me.Row.Cells.Add(Me.rowHeaderCell3)
        Me.Row.Cells.Add(Me.textBoxCell14)
        Me.Row.Cells.Add(Me.textBoxCell15)
        Me.Row.Cells.Add(Me.textBoxCell16)
        Me.Row.Cells.Add(Me.rowHeaderCell4)
        Me.Row.Cells.Add(Me.textBoxCell17)
        Me.Row.Cells.Add(Me.textBoxCell18)
        Me.Row.Cells.Add(Me.rowHeaderCell5)
        Me.Row.Cells.Add(Me.textBoxCell19)
        Me.Row.Cells.Add(Me.textBoxCell20)
        Me.Row.Cells.Add(Me.textBoxCell21)
        Me.Row.Cells.Add(Me.textBoxCell22)
        Me.Row.Cells.Add(Me.textBoxCell23)
        Me.Row.Cells.Add(Me.textBoxCell24)
        Me.Row.Cells.Add(Me.rowHeaderCell９)
        Me.Row.Cells.Add(Me.ownerDrawCell1)
        Me.Row.Cells.Add(Me.ownerDrawCell2)
        Me.Row.Cells.Add(Me.ownerDrawCell3)
        Me.Row.Height = 321
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Height = 29
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'cornerHeaderCell1
        '
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(80, 29)
        CornerHeaderCell1CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        CornerHeaderCell1CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        CornerHeaderCell1CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        Me.cornerHeaderCell1.Style = CornerHeaderCell1CellStyle
        Me.cornerHeaderCell1.TabIndex = 0
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(80, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(777, 29)
        ColumnHeaderCell1CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        ColumnHeaderCell1CellStyle.TextIndent = 240
        ColumnHeaderCell1CellStyle.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.columnHeaderCell1.Style = ColumnHeaderCell1CellStyle
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "Cell Borders"
        '
        'rowHeaderCell2
        '
        Me.rowHeaderCell2.Location = New System.Drawing.Point(0, 87)
        Me.rowHeaderCell2.Name = "rowHeaderCell2"
        Me.rowHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.rowHeaderCell2.ShowIndicator = False
        Me.rowHeaderCell2.Size = New System.Drawing.Size(80, 37)
        RowHeaderCell2CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        RowHeaderCell2CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        RowHeaderCell2CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        RowHeaderCell2CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.rowHeaderCell2.Style = RowHeaderCell2CellStyle
        Me.rowHeaderCell2.TabIndex = 2
        Me.rowHeaderCell2.Value = "Normal Border"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.Location = New System.Drawing.Point(89, 87)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(55, 37)
        border22 = New GrapeCity.Win.MultiRow.Border()
        border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black)
        NormalBorderCellStyle.Border = border22
        Me.textBoxCell1.Style = NormalBorderCellStyle
        Me.textBoxCell1.TabIndex = 3
        '
        'textBoxCell17
        '
        Me.textBoxCell17.Location = New System.Drawing.Point(89, 181)
        Me.textBoxCell17.Name = "textBoxCell17"
        Me.textBoxCell17.Size = New System.Drawing.Size(55, 37)
        _3DBorderCellStyle.Border = threeDBorder1
        Me.textBoxCell17.Style = _3DBorderCellStyle
        Me.textBoxCell17.TabIndex = 17
        '
        'textBoxCell18
        '
        Me.textBoxCell18.Location = New System.Drawing.Point(148, 181)
        Me.textBoxCell18.Name = "textBoxCell18"
        Me.textBoxCell18.Size = New System.Drawing.Size(55, 37)
        threeDBorder2.ThreeDEffect = GrapeCity.Win.MultiRow.ThreeDEffect.Raised
        CustomLineTextBoxCellStyle.Border = threeDBorder2
        Me.textBoxCell18.Style = CustomLineTextBoxCellStyle
        Me.textBoxCell18.TabIndex = 18
        '
        'rowHeaderCell5
        '
        Me.rowHeaderCell5.Location = New System.Drawing.Point(0, 228)
        Me.rowHeaderCell5.Name = "rowHeaderCell5"
        Me.rowHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.rowHeaderCell5.ShowIndicator = False
        Me.rowHeaderCell5.Size = New System.Drawing.Size(80, 37)
        RowHeaderCell5CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        RowHeaderCell5CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        RowHeaderCell5CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        RowHeaderCell5CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.rowHeaderCell5.Style = RowHeaderCell5CellStyle
        Me.rowHeaderCell5.TabIndex = 19
        Me.rowHeaderCell5.Value = "Rounded Border"
        '
        'textBoxCell19
        '
        Me.textBoxCell19.Location = New System.Drawing.Point(89, 228)
        Me.textBoxCell19.Name = "textBoxCell19"
        Me.textBoxCell19.Size = New System.Drawing.Size(55, 37)
        roundedBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder1.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder1.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder1.TopLeftCornerRadius = 0.5!
        RoundedBorderXTextBoxCellStyle.Border = roundedBorder1
        Me.textBoxCell19.Style = RoundedBorderXTextBoxCellStyle
        Me.textBoxCell19.TabIndex = 20
        '
        'textBoxCell20
        '
        Me.textBoxCell20.Location = New System.Drawing.Point(149, 228)
        Me.textBoxCell20.Name = "textBoxCell20"
        Me.textBoxCell20.Size = New System.Drawing.Size(55, 37)
        roundedBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder2.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder2.TopRightCornerRadius = 0.5!
        RoundedBorderYTextBoxCellStyle.Border = roundedBorder2
        Me.textBoxCell20.Style = RoundedBorderYTextBoxCellStyle
        Me.textBoxCell20.TabIndex = 21
        '
        'textBoxCell24
        '
        Me.textBoxCell24.Location = New System.Drawing.Point(385, 228)
        Me.textBoxCell24.Name = "textBoxCell24"
        Me.textBoxCell24.Size = New System.Drawing.Size(55, 37)
        roundedBorder3.BottomLeftCornerRadius = 0.2!
        roundedBorder3.BottomRightCornerRadius = 0.5!
        roundedBorder3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder3.TopLeftCornerRadius = 0.5!
        roundedBorder3.TopRightCornerRadius = 0.2!
        RoundedBorderCLTextBoxCellStyle.Border = roundedBorder3
        Me.textBoxCell24.Style = RoundedBorderCLTextBoxCellStyle
        Me.textBoxCell24.TabIndex = 25
        '
        'textBoxCell2
        '
        Me.textBoxCell2.Location = New System.Drawing.Point(149, 87)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(55, 37)
        border23.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        CrossLinedOutlineCellStyle.Border = border23
        Me.textBoxCell2.Style = CrossLinedOutlineCellStyle
        Me.textBoxCell2.TabIndex = 4
        '
        'textBoxCell3
        '
        Me.textBoxCell3.Location = New System.Drawing.Point(209, 87)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(55, 37)
        border24.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        CLRightCornerRadiusCellStyle.Border = border24
        Me.textBoxCell3.Style = CLRightCornerRadiusCellStyle
        Me.textBoxCell3.TabIndex = 5
        '
        'textBoxCell4
        '
        Me.textBoxCell4.Location = New System.Drawing.Point(268, 87)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(55, 37)
        border25.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDot, System.Drawing.Color.Black)
        CLTopCellStyle.Border = border25
        Me.textBoxCell4.Style = CLTopCellStyle
        Me.textBoxCell4.TabIndex = 6
        '
        'textBoxCell5
        '
        Me.textBoxCell5.Location = New System.Drawing.Point(327, 87)
        Me.textBoxCell5.Name = "textBoxCell5"
        Me.textBoxCell5.Size = New System.Drawing.Size(55, 37)
        border26.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dashed, System.Drawing.Color.Black)
        CLLeftCellStyle.Border = border26
        Me.textBoxCell5.Style = CLLeftCellStyle
        Me.textBoxCell5.TabIndex = 7
        '
        'textBoxCell6
        '
        Me.textBoxCell6.Location = New System.Drawing.Point(385, 87)
        Me.textBoxCell6.Name = "textBoxCell6"
        Me.textBoxCell6.Size = New System.Drawing.Size(55, 37)
        border27.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CLRightCellStyle.Border = border27
        Me.textBoxCell6.Style = CLRightCellStyle
        Me.textBoxCell6.TabIndex = 8
        '
        'textBoxCell7
        '
        Me.textBoxCell7.Location = New System.Drawing.Point(444, 87)
        Me.textBoxCell7.Name = "textBoxCell7"
        Me.textBoxCell7.Size = New System.Drawing.Size(55, 37)
        border28.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.MediumDashDotDot, System.Drawing.Color.Black)
        CLBottomCellStyle.Border = border28
        Me.textBoxCell7.Style = CLBottomCellStyle
        Me.textBoxCell7.TabIndex = 9
        '
        'textBoxCell8
        '
        Me.textBoxCell8.Location = New System.Drawing.Point(504, 87)
        Me.textBoxCell8.Name = "textBoxCell8"
        Me.textBoxCell8.Size = New System.Drawing.Size(55, 37)
        border29.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SlantDashDot, System.Drawing.Color.Black)
        CLDiagonalUpCellStyle.Border = border29
        Me.textBoxCell8.Style = CLDiagonalUpCellStyle
        Me.textBoxCell8.TabIndex = 10
        '
        'textBoxCell9
        '
        Me.textBoxCell9.Location = New System.Drawing.Point(563, 87)
        Me.textBoxCell9.Name = "textBoxCell9"
        Me.textBoxCell9.Size = New System.Drawing.Size(55, 37)
        border30.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.MediumDashDot, System.Drawing.Color.Black)
        CLDiagonalDownCellStyle.Border = border30
        Me.textBoxCell9.Style = CLDiagonalDownCellStyle
        Me.textBoxCell9.TabIndex = 11
        '
        'textBoxCell10
        '
        Me.textBoxCell10.Location = New System.Drawing.Point(623, 87)
        Me.textBoxCell10.Name = "textBoxCell10"
        Me.textBoxCell10.Size = New System.Drawing.Size(55, 37)
        border31.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.MediumDashed, System.Drawing.Color.Black)
        DoubleOutlineCellStyle.Border = border31
        Me.textBoxCell10.Style = DoubleOutlineCellStyle
        Me.textBoxCell10.TabIndex = 12
        '
        'textBoxCell11
        '
        Me.textBoxCell11.Location = New System.Drawing.Point(683, 87)
        Me.textBoxCell11.Name = "textBoxCell11"
        Me.textBoxCell11.Size = New System.Drawing.Size(55, 37)
        border32.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        ThinCellStyle.Border = border32
        Me.textBoxCell11.Style = ThinCellStyle
        Me.textBoxCell11.TabIndex = 13
        '
        'textBoxCell12
        '
        Me.textBoxCell12.Location = New System.Drawing.Point(743, 87)
        Me.textBoxCell12.Name = "textBoxCell12"
        Me.textBoxCell12.Size = New System.Drawing.Size(55, 37)
        border33.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        MediumCellStyle.Border = border33
        Me.textBoxCell12.Style = MediumCellStyle
        Me.textBoxCell12.TabIndex = 14
        '
        'textBoxCell13
        '
        Me.textBoxCell13.Location = New System.Drawing.Point(803, 87)
        Me.textBoxCell13.Name = "textBoxCell13"
        Me.textBoxCell13.Size = New System.Drawing.Size(55, 37)
        border34.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        ThickCellStyle.Border = border34
        Me.textBoxCell13.Style = ThickCellStyle
        Me.textBoxCell13.TabIndex = 15
        '
        'experimentCell
        '
        Me.experimentCell.Location = New System.Drawing.Point(89, 10)
        Me.experimentCell.Name = "experimentCell"
        Me.experimentCell.Size = New System.Drawing.Size(270, 67)
        experimentCellBorder.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        experimentCellCellStyle.Border = experimentCellBorder
        experimentCellCellStyle.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        experimentCellCellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.experimentCell.Style = experimentCellCellStyle
        Me.experimentCell.TabIndex = 1
        Me.experimentCell.Value = "Click here to edit border style."
        '
        'textBoxCell21
        '
        Me.textBoxCell21.Location = New System.Drawing.Point(209, 228)
        Me.textBoxCell21.Name = "textBoxCell21"
        Me.textBoxCell21.Size = New System.Drawing.Size(55, 37)
        roundedBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder4.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder4.BottomRightCornerRadius = 0.5!
        roundedBorder4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        BorderTopLeftRightCellStyle.Border = roundedBorder4
        Me.textBoxCell21.Style = BorderTopLeftRightCellStyle
        Me.textBoxCell21.TabIndex = 22
        '
        'textBoxCell22
        '
        Me.textBoxCell22.Location = New System.Drawing.Point(268, 228)
        Me.textBoxCell22.Name = "textBoxCell22"
        Me.textBoxCell22.Size = New System.Drawing.Size(55, 37)
        roundedBorder5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder5.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder5.BottomLeftCornerRadius = 0.5!
        roundedBorder5.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        BorderBottomLeftRightTopCellStyle.Border = roundedBorder5
        Me.textBoxCell22.Style = BorderBottomLeftRightTopCellStyle
        Me.textBoxCell22.TabIndex = 23
        '
        'textBoxCell23
        '
        Me.textBoxCell23.Location = New System.Drawing.Point(327, 228)
        Me.textBoxCell23.Name = "textBoxCell23"
        Me.textBoxCell23.Size = New System.Drawing.Size(55, 37)
        roundedBorder6.AllCornerRadius = 0.5!
        roundedBorder6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        roundedBorder6.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        BorderTouchCellStyle.Border = roundedBorder6
        Me.textBoxCell23.Style = BorderTouchCellStyle
        Me.textBoxCell23.TabIndex = 24
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 10)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.rowHeaderCell1.ShowIndicator = False
        Me.rowHeaderCell1.Size = New System.Drawing.Size(80, 67)
        RowHeaderCell1CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        RowHeaderCell1CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        RowHeaderCell1CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        RowHeaderCell1CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.rowHeaderCell1.Style = RowHeaderCell1CellStyle
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.Value = "Experiment"
        '
        'rowHeaderCell９
        '
        Me.rowHeaderCell９.Location = New System.Drawing.Point(0, 275)
        Me.rowHeaderCell９.Name = "rowHeaderCell９"
        Me.rowHeaderCell９.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.rowHeaderCell９.ShowIndicator = False
        Me.rowHeaderCell９.Size = New System.Drawing.Size(80, 37)
        RowHeaderCell９CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        RowHeaderCell９CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        RowHeaderCell９CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        RowHeaderCell９CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.rowHeaderCell９.Style = RowHeaderCell９CellStyle
        Me.rowHeaderCell９.TabIndex = 26
        Me.rowHeaderCell９.Value = "Owner Draw Border"
        '
        'ownerDrawCell1
        '
        Me.ownerDrawCell1.Location = New System.Drawing.Point(89, 275)
        Me.ownerDrawCell1.Name = "ownerDrawCell1"
        Me.ownerDrawCell1.Size = New System.Drawing.Size(114, 37)
        border43.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Transparent)
        OwnerDrawCell1CellStyle.Border = border43
        Me.ownerDrawCell1.Style = OwnerDrawCell1CellStyle
        Me.ownerDrawCell1.TabIndex = 27
        '
        'ownerDrawCell2
        '
        Me.ownerDrawCell2.Location = New System.Drawing.Point(208, 275)
        Me.ownerDrawCell2.Name = "ownerDrawCell2"
        Me.ownerDrawCell2.Size = New System.Drawing.Size(114, 37)
        border44.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Transparent)
        OwnerDrawCell2CellStyle.Border = border44
        OwnerDrawCell2CellStyle.TextIndent = 20
        Me.ownerDrawCell2.Style = OwnerDrawCell2CellStyle
        Me.ownerDrawCell2.TabIndex = 28
        '
        'ownerDrawCell3
        '
        Me.ownerDrawCell3.Location = New System.Drawing.Point(326, 275)
        Me.ownerDrawCell3.Name = "ownerDrawCell3"
        Me.ownerDrawCell3.Size = New System.Drawing.Size(113, 37)
        border45.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Transparent)
        OwnerDrawCell3CellStyle.Border = border45
        Me.ownerDrawCell3.Style = OwnerDrawCell3CellStyle
        Me.ownerDrawCell3.TabIndex = 29
        '
        'rowHeaderCell3
        '
        Me.rowHeaderCell3.Location = New System.Drawing.Point(0, 134)
        Me.rowHeaderCell3.Name = "rowHeaderCell3"
        Me.rowHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.rowHeaderCell3.ShowIndicator = False
        Me.rowHeaderCell3.Size = New System.Drawing.Size(80, 37)
        RowHeaderCell3CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        RowHeaderCell3CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        RowHeaderCell3CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        RowHeaderCell3CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.rowHeaderCell3.Style = RowHeaderCell3CellStyle
        Me.rowHeaderCell3.TabIndex = 30
        Me.rowHeaderCell3.Value = "Cross Border"
        '
        'textBoxCell14
        '
        Me.textBoxCell14.Location = New System.Drawing.Point(89, 134)
        Me.textBoxCell14.Name = "textBoxCell14"
        Me.textBoxCell14.Size = New System.Drawing.Size(55, 37)
        border46.DiagonalDown = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        border46.DiagonalUp = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        border46.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CrossBorderCellStyle.Border = border46
        Me.textBoxCell14.Style = CrossBorderCellStyle
        Me.textBoxCell14.TabIndex = 31
        '
        'textBoxCell15
        '
        Me.textBoxCell15.Location = New System.Drawing.Point(148, 134)
        Me.textBoxCell15.Name = "textBoxCell15"
        Me.textBoxCell15.Size = New System.Drawing.Size(55, 37)
        border47.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border47.DiagonalDown = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black)
        border47.DiagonalUp = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black)
        border47.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        border47.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        border47.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black)
        CrossBorderCellStyle1.Border = border47
        Me.textBoxCell15.Style = CrossBorderCellStyle1
        Me.textBoxCell15.TabIndex = 32
        '
        'textBoxCell16
        '
        Me.textBoxCell16.Location = New System.Drawing.Point(209, 134)
        Me.textBoxCell16.Name = "textBoxCell16"
        Me.textBoxCell16.Size = New System.Drawing.Size(55, 37)
        border48.DiagonalDown = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.MediumDashed, System.Drawing.Color.Black)
        border48.DiagonalUp = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.MediumDashed, System.Drawing.Color.Black)
        border48.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CrossBorderCellStyle2.Border = border48
        Me.textBoxCell16.Style = CrossBorderCellStyle2
        Me.textBoxCell16.TabIndex = 33
        '
        'rowHeaderCell4
        '
        Me.rowHeaderCell4.Location = New System.Drawing.Point(0, 181)
        Me.rowHeaderCell4.Name = "rowHeaderCell4"
        Me.rowHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.rowHeaderCell4.ShowIndicator = False
        Me.rowHeaderCell4.Size = New System.Drawing.Size(80, 37)
        RowHeaderCell4CellStyle.GradientColors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(254, Byte), Integer))}
        RowHeaderCell4CellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.BackwardDiagonal
        RowHeaderCell4CellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientCenter
        RowHeaderCell4CellStyle.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.rowHeaderCell4.Style = RowHeaderCell4CellStyle
        Me.rowHeaderCell4.TabIndex = 16
        Me.rowHeaderCell4.Value = "3D Border"
        '
        'BordersTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Dim columnHeadersDefaultHeaderCellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        columnHeadersDefaultHeaderCellStyle1.BackColor = System.Drawing.SystemColors.Control
        columnHeadersDefaultHeaderCellStyle1.Border = border49
        columnHeadersDefaultHeaderCellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        columnHeadersDefaultHeaderCellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        columnHeadersDefaultHeaderCellStyle1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        columnHeadersDefaultHeaderCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        columnHeadersDefaultHeaderCellStyle1.Format = ""
        columnHeadersDefaultHeaderCellStyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.[Vertical]
        columnHeadersDefaultHeaderCellStyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Linear
        columnHeadersDefaultHeaderCellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        columnHeadersDefaultHeaderCellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        columnHeadersDefaultHeaderCellStyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.[On]
        columnHeadersDefaultHeaderCellStyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.[True]
        columnHeadersDefaultHeaderCellStyle1.Margin = New System.Windows.Forms.Padding(0)
        columnHeadersDefaultHeaderCellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        columnHeadersDefaultHeaderCellStyle1.Padding = New System.Windows.Forms.Padding(0)
        columnHeadersDefaultHeaderCellStyle1.PatternColor = System.Drawing.SystemColors.WindowText
        columnHeadersDefaultHeaderCellStyle1.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        columnHeadersDefaultHeaderCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        columnHeadersDefaultHeaderCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        columnHeadersDefaultHeaderCellStyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        columnHeadersDefaultHeaderCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        columnHeadersDefaultHeaderCellStyle1.TextAngle = 0.0!
        columnHeadersDefaultHeaderCellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        columnHeadersDefaultHeaderCellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        columnHeadersDefaultHeaderCellStyle1.TextIndent = 0
        columnHeadersDefaultHeaderCellStyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet
        columnHeadersDefaultHeaderCellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet
        columnHeadersDefaultHeaderCellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = columnHeadersDefaultHeaderCellStyle1
        Dim rowsDefaultHeaderCellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        rowsDefaultHeaderCellStyle1.BackColor = System.Drawing.SystemColors.Control
        rowsDefaultHeaderCellStyle1.Border = border64
        rowsDefaultHeaderCellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        rowsDefaultHeaderCellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        rowsDefaultHeaderCellStyle1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        rowsDefaultHeaderCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        rowsDefaultHeaderCellStyle1.Format = ""
        rowsDefaultHeaderCellStyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.[Vertical]
        rowsDefaultHeaderCellStyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Linear
        rowsDefaultHeaderCellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        rowsDefaultHeaderCellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        rowsDefaultHeaderCellStyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.[On]
        rowsDefaultHeaderCellStyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.[True]
        rowsDefaultHeaderCellStyle1.Margin = New System.Windows.Forms.Padding(0)
        rowsDefaultHeaderCellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        rowsDefaultHeaderCellStyle1.Padding = New System.Windows.Forms.Padding(0)
        rowsDefaultHeaderCellStyle1.PatternColor = System.Drawing.SystemColors.WindowText
        rowsDefaultHeaderCellStyle1.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        rowsDefaultHeaderCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        rowsDefaultHeaderCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        rowsDefaultHeaderCellStyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        rowsDefaultHeaderCellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        rowsDefaultHeaderCellStyle1.TextAngle = 0.0!
        rowsDefaultHeaderCellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        rowsDefaultHeaderCellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        rowsDefaultHeaderCellStyle1.TextIndent = 0
        rowsDefaultHeaderCellStyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet
        rowsDefaultHeaderCellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet
        rowsDefaultHeaderCellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = rowsDefaultHeaderCellStyle1
        Me.Width = 860

    End Sub

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

End Class
End Namespace
