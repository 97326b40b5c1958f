Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports GrapeCity.Win.MultiRow
Imports System.Resources
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Public Class RoundedGridTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents ColumnFooterSection1 As GrapeCity.Win.MultiRow.ColumnFooterSection
    Private WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents CornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private WithEvents SummaryCell1 As GrapeCity.Win.MultiRow.SummaryCell
    Private WithEvents SummaryCell2 As GrapeCity.Win.MultiRow.SummaryCell

    Public Sub New()

        ' この呼び出しは、コンポーネント デザイナーで必要です。
        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Template Designer support - Do not change the following code with the code editor"
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Expression1 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim MathStatistics1 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.CornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnFooterSection1 = New GrapeCity.Win.MultiRow.ColumnFooterSection()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.SummaryCell2 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.TextBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.SummaryCell1 = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.Row.Cells.Add(Me.RowHeaderCell1)
        Me.Row.Cells.Add(Me.TextBoxCell1)
        Me.Row.Cells.Add(Me.TextBoxCell2)
        Me.Row.Cells.Add(Me.TextBoxCell3)
        Me.Row.Cells.Add(Me.TextBoxCell4)
        Me.Row.Cells.Add(Me.TextBoxCell5)
        Me.Row.Cells.Add(Me.TextBoxCell6)
        Me.Row.Cells.Add(Me.TextBoxCell7)
        Me.Row.Cells.Add(Me.SummaryCell1)
        Me.Row.Height = 18
        Me.ColumnHeaderSection1.Cells.Add(Me.CornerHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell2)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell3)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell5)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell6)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell7)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell8)
        Me.ColumnHeaderSection1.Height = 20
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.CornerHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CornerHeaderCell1.Location = New System.Drawing.Point(2, 2)
        Me.CornerHeaderCell1.Name = "CornerHeaderCell1"
        Me.CornerHeaderCell1.Size = New System.Drawing.Size(10, 18)
        Dim roundedBorder1 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        roundedBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        roundedBorder1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder1.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        roundedBorder1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder1.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder1.TopLeftCornerRadius = 0.2!
        CellStyle1.Border = roundedBorder1
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CornerHeaderCell1.Style = CellStyle1
        Me.CornerHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(12, 2)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(226, 18)
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border1.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.DarkRed)
        Border1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle2.Border = Border1
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell1.Style = CellStyle2
        Me.ColumnHeaderCell1.TabIndex = 1
        Me.ColumnHeaderCell1.Value = "Branches"
        Me.ColumnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(238, 2)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle3.Border = Border2
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell2.Style = CellStyle3
        Me.ColumnHeaderCell2.TabIndex = 2
        Me.ColumnHeaderCell2.Value = "April"
        Me.ColumnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(316, 2)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border3.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle4.Border = Border3
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell3.Style = CellStyle4
        Me.ColumnHeaderCell3.TabIndex = 3
        Me.ColumnHeaderCell3.Value = "May"
        Me.ColumnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(394, 2)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle5.Border = Border4
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell4.Style = CellStyle5
        Me.ColumnHeaderCell4.TabIndex = 4
        Me.ColumnHeaderCell4.Value = "June"
        Me.ColumnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(472, 2)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle6.Border = Border5
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell5.Style = CellStyle6
        Me.ColumnHeaderCell5.TabIndex = 5
        Me.ColumnHeaderCell5.Value = "July"
        Me.ColumnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(550, 2)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border6.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle7.Border = Border6
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell6.Style = CellStyle7
        Me.ColumnHeaderCell6.TabIndex = 6
        Me.ColumnHeaderCell6.Value = "August"
        Me.ColumnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(628, 2)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border7.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border7.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        CellStyle8.Border = Border7
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell7.Style = CellStyle8
        Me.ColumnHeaderCell7.TabIndex = 7
        Me.ColumnHeaderCell7.Value = "September"
        Me.ColumnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(706, 2)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder2 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        roundedBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        roundedBorder2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.DarkRed)
        roundedBorder2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder2.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder2.TopRightCornerRadius = 0.2!
        CellStyle9.Border = roundedBorder2
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColumnHeaderCell8.Style = CellStyle9
        Me.ColumnHeaderCell8.TabIndex = 8
        Me.ColumnHeaderCell8.Value = "Total"

        Me.ColumnFooterSection1.Cells.Add(Me.HeaderCell1)
        Me.ColumnFooterSection1.Cells.Add(Me.SummaryCell2)
        Me.ColumnFooterSection1.Height = 18
        Me.ColumnFooterSection1.Name = "ColumnFooterSection1"
        Me.HeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell1.Location = New System.Drawing.Point(2, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(704, 18)

        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder3 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        roundedBorder3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder3.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder3.BottomLeftCornerRadius = 0.2!
        roundedBorder3.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle10.Border = roundedBorder3
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HeaderCell1.Style = CellStyle10
        Me.HeaderCell1.TabIndex = 0
        MathStatistics1.CellName = "SummaryCell1"
        Me.SummaryCell2.Calculation = MathStatistics1
        Me.SummaryCell2.Location = New System.Drawing.Point(706, 0)
        Me.SummaryCell2.Name = "SummaryCell2"
        Me.SummaryCell2.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim roundedBorder4 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        roundedBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder4.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder4.BottomRightCornerRadius = 0.2!
        roundedBorder4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.DarkRed)
        roundedBorder4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        roundedBorder4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Silver)
        CellStyle11.Border = roundedBorder4
        CellStyle11.Format = "c"
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.SummaryCell2.Style = CellStyle11
        Me.SummaryCell2.TabIndex = 1
        Me.RowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RowHeaderCell1.Location = New System.Drawing.Point(2, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.Size = New System.Drawing.Size(10, 18)
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border8.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border8.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        Border8.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        CellStyle12.Border = Border8
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RowHeaderCell1.Style = CellStyle12
        Me.RowHeaderCell1.TabIndex = 0
        Me.TextBoxCell1.DataField = "Branches"
        Me.TextBoxCell1.Location = New System.Drawing.Point(12, 0)
        Me.TextBoxCell1.Name = "TextBoxCell1"
        Me.TextBoxCell1.Size = New System.Drawing.Size(226, 18)
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border9.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border9.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Gray)
        Border9.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.DarkRed)
        Border9.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle13.Border = Border9
        Me.TextBoxCell1.Style = CellStyle13
        Me.TextBoxCell1.TabIndex = 1
        Me.TextBoxCell2.DataField = "April"
        Me.TextBoxCell2.Location = New System.Drawing.Point(238, 0)
        Me.TextBoxCell2.Name = "TextBoxCell2"
        Me.TextBoxCell2.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border10.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border10.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border10.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle14.Border = Border10
        CellStyle14.Format = "c"
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell2.Style = CellStyle14
        Me.TextBoxCell2.TabIndex = 2
        Me.TextBoxCell3.DataField = "May"
        Me.TextBoxCell3.Location = New System.Drawing.Point(316, 0)
        Me.TextBoxCell3.Name = "TextBoxCell3"
        Me.TextBoxCell3.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border11.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border11.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle15.Border = Border11
        CellStyle15.Format = "c"
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell3.Style = CellStyle15
        Me.TextBoxCell3.TabIndex = 3
        Me.TextBoxCell4.DataField = "June"
        Me.TextBoxCell4.Location = New System.Drawing.Point(394, 0)
        Me.TextBoxCell4.Name = "TextBoxCell4"
        Me.TextBoxCell4.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border12.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border12.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border12.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border12.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle16.Border = Border12
        CellStyle16.Format = "c"
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell4.Style = CellStyle16
        Me.TextBoxCell4.TabIndex = 4
        Me.TextBoxCell5.DataField = "July"
        Me.TextBoxCell5.Location = New System.Drawing.Point(472, 0)
        Me.TextBoxCell5.Name = "TextBoxCell5"
        Me.TextBoxCell5.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border13.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border13.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border13.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle17.Border = Border13
        CellStyle17.Format = "c"
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell5.Style = CellStyle17
        Me.TextBoxCell5.TabIndex = 5
        Me.TextBoxCell6.DataField = "August"
        Me.TextBoxCell6.Location = New System.Drawing.Point(550, 0)
        Me.TextBoxCell6.Name = "TextBoxCell6"
        Me.TextBoxCell6.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border14.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border14.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border14.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border14.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle18.Border = Border14
        CellStyle18.Format = "c"
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell6.Style = CellStyle18
        Me.TextBoxCell6.TabIndex = 6
        Me.TextBoxCell7.DataField = "September"
        Me.TextBoxCell7.Location = New System.Drawing.Point(628, 0)
        Me.TextBoxCell7.Name = "TextBoxCell7"
        Me.TextBoxCell7.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border15.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border15.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border15.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.DarkRed)
        Border15.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle19.Border = Border15
        CellStyle19.Format = "c"
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell7.Style = CellStyle19
        Me.TextBoxCell7.TabIndex = 7
        Expression1.ExpressionString = "TextBoxCell2+TextBoxCell3+TextBoxCell4+TextBoxCell5+TextBoxCell6+TextBoxCell7"
        Me.SummaryCell1.Calculation = Expression1
        Me.SummaryCell1.Location = New System.Drawing.Point(706, 0)
        Me.SummaryCell1.Name = "SummaryCell1"
        Me.SummaryCell1.ReadOnly = False
        Me.SummaryCell1.Size = New System.Drawing.Size(78, 18)
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border16.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        Border16.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.DarkRed)
        Border16.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Solid, System.Drawing.Color.Gray)
        Border16.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Continuous, System.Drawing.Color.Silver)
        CellStyle20.Border = Border16
        CellStyle20.Format = "c"
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.SummaryCell1.Style = CellStyle20
        Me.SummaryCell1.TabIndex = 8
        Me.ColumnFooters.AddRange(New GrapeCity.Win.MultiRow.ColumnFooterSection() {Me.ColumnFooterSection1})
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 784

    End Sub
#End Region

End Class
