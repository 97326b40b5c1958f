<System.ComponentModel.ToolboxItem(True)> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OfficeLookAndFeelTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'Component 1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Component 1 required by the Template Editor
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by Template Editor
    'You can modify it using the Template Editor.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.CornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.TextBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell8 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell9 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell10 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell11 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell12 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell13 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Row.Cells.Add(Me.RowHeaderCell1)
        Me.Row.Cells.Add(Me.TextBoxCell1)
        Me.Row.Cells.Add(Me.TextBoxCell2)
        Me.Row.Cells.Add(Me.TextBoxCell3)
        Me.Row.Cells.Add(Me.TextBoxCell4)
        Me.Row.Cells.Add(Me.TextBoxCell5)
        Me.Row.Cells.Add(Me.TextBoxCell6)
        Me.Row.Cells.Add(Me.TextBoxCell7)
        Me.Row.Cells.Add(Me.TextBoxCell8)
        Me.Row.Cells.Add(Me.TextBoxCell9)
        Me.Row.Cells.Add(Me.TextBoxCell10)
        Me.Row.Cells.Add(Me.TextBoxCell11)
        Me.Row.Cells.Add(Me.TextBoxCell12)
        Me.Row.Cells.Add(Me.TextBoxCell13)
        Me.Row.Height = 42
        Me.ColumnHeaderSection1.Cells.Add(Me.CornerHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell2)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell3)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell5)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell6)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell7)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell8)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell9)
        Me.ColumnHeaderSection1.Height = 21
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.CornerHeaderCell1.Location = New System.Drawing.Point(1, 1)
        Me.CornerHeaderCell1.Name = "CornerHeaderCell1"
        Me.CornerHeaderCell1.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle1.Border = Border1
        Me.CornerHeaderCell1.Style = CellStyle1
        Me.CornerHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(81, 1)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle2.Border = Border2
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell1.Style = CellStyle2
        Me.ColumnHeaderCell1.TabIndex = 1
        Me.ColumnHeaderCell1.Value = "A"
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(161, 1)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle3.Border = Border3
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell2.Style = CellStyle3
        Me.ColumnHeaderCell2.TabIndex = 2
        Me.ColumnHeaderCell2.Value = "B"
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(241, 1)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle4.Border = Border4
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell3.Style = CellStyle4
        Me.ColumnHeaderCell3.TabIndex = 3
        Me.ColumnHeaderCell3.Value = "C"
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(321, 1)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle5.Border = Border5
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell4.Style = CellStyle5
        Me.ColumnHeaderCell4.TabIndex = 4
        Me.ColumnHeaderCell4.Value = "D"
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(401, 1)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Me.ColumnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.[Default]
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle6.Border = Border6
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell5.Style = CellStyle6
        Me.ColumnHeaderCell5.TabIndex = 5
        Me.ColumnHeaderCell5.Value = "E"
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(481, 1)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle7.Border = Border7
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell6.Style = CellStyle7
        Me.ColumnHeaderCell6.TabIndex = 6
        Me.ColumnHeaderCell6.Value = "F"
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(561, 1)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(160, 20)
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle8.Border = Border8
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell7.Style = CellStyle8
        Me.ColumnHeaderCell7.TabIndex = 7
        Me.ColumnHeaderCell7.Value = "G"
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(721, 1)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Me.ColumnHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.[Default]
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle9.Border = Border9
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell8.Style = CellStyle9
        Me.ColumnHeaderCell8.TabIndex = 8
        Me.ColumnHeaderCell8.Value = "H"
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(801, 1)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Me.ColumnHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.[Default]
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle10.Border = Border10
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell9.Style = CellStyle10
        Me.ColumnHeaderCell9.TabIndex = 9
        Me.ColumnHeaderCell9.Value = "I"
        Me.RowHeaderCell1.Location = New System.Drawing.Point(1, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Medium
        Me.RowHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.RowHeaderCell1.Size = New System.Drawing.Size(80, 42)
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(206, Byte), Integer)))
        CellStyle11.Border = Border11
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.RowHeaderCell1.Style = CellStyle11
        Me.RowHeaderCell1.TabIndex = 0
        Me.RowHeaderCell1.ValueFormat = "%1%"
        Me.TextBoxCell1.Location = New System.Drawing.Point(81, 0)
        Me.TextBoxCell1.Name = "TextBoxCell1"
        CellStyle12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell1.Style = CellStyle12
        Me.TextBoxCell1.TabIndex = 1
        Me.TextBoxCell2.Location = New System.Drawing.Point(161, 0)
        Me.TextBoxCell2.Name = "TextBoxCell2"
        CellStyle13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell2.Style = CellStyle13
        Me.TextBoxCell2.TabIndex = 2
        Me.TextBoxCell3.Location = New System.Drawing.Point(81, 21)
        Me.TextBoxCell3.Name = "TextBoxCell3"
        Me.TextBoxCell3.Size = New System.Drawing.Size(160, 21)
        CellStyle14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell3.Style = CellStyle14
        Me.TextBoxCell3.TabIndex = 3
        Me.TextBoxCell4.Location = New System.Drawing.Point(241, 0)
        Me.TextBoxCell4.Name = "TextBoxCell4"
        Me.TextBoxCell4.Size = New System.Drawing.Size(80, 42)
        CellStyle15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell4.Style = CellStyle15
        Me.TextBoxCell4.TabIndex = 4
        Me.TextBoxCell5.Location = New System.Drawing.Point(321, 0)
        Me.TextBoxCell5.Name = "TextBoxCell5"
        Me.TextBoxCell5.Size = New System.Drawing.Size(80, 14)
        CellStyle16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell5.Style = CellStyle16
        Me.TextBoxCell5.TabIndex = 5
        Me.TextBoxCell6.Location = New System.Drawing.Point(321, 14)
        Me.TextBoxCell6.Name = "TextBoxCell6"
        Me.TextBoxCell6.Size = New System.Drawing.Size(80, 14)
        CellStyle17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell6.Style = CellStyle17
        Me.TextBoxCell6.TabIndex = 6
        Me.TextBoxCell7.Location = New System.Drawing.Point(321, 28)
        Me.TextBoxCell7.Name = "TextBoxCell7"
        Me.TextBoxCell7.Size = New System.Drawing.Size(80, 14)
        CellStyle18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell7.Style = CellStyle18
        Me.TextBoxCell7.TabIndex = 7
        Me.TextBoxCell8.Location = New System.Drawing.Point(401, 0)
        Me.TextBoxCell8.Name = "TextBoxCell8"
        Me.TextBoxCell8.Size = New System.Drawing.Size(160, 21)
        CellStyle19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell8.Style = CellStyle19
        Me.TextBoxCell8.TabIndex = 8
        Me.TextBoxCell9.Location = New System.Drawing.Point(481, 21)
        Me.TextBoxCell9.Name = "TextBoxCell9"
        CellStyle20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell9.Style = CellStyle20
        Me.TextBoxCell9.TabIndex = 9
        Me.TextBoxCell10.Location = New System.Drawing.Point(561, 0)
        Me.TextBoxCell10.Name = "TextBoxCell10"
        Me.TextBoxCell10.Size = New System.Drawing.Size(160, 21)
        CellStyle21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell10.Style = CellStyle21
        Me.TextBoxCell10.TabIndex = 10
        Me.TextBoxCell11.Location = New System.Drawing.Point(561, 21)
        Me.TextBoxCell11.Name = "TextBoxCell11"
        CellStyle22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell11.Style = CellStyle22
        Me.TextBoxCell11.TabIndex = 11
        Me.TextBoxCell12.Location = New System.Drawing.Point(641, 21)
        Me.TextBoxCell12.Name = "TextBoxCell12"
        CellStyle23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell12.Style = CellStyle23
        Me.TextBoxCell12.TabIndex = 12
        Me.TextBoxCell13.Location = New System.Drawing.Point(760, 14)
        Me.TextBoxCell13.Name = "TextBoxCell13"
        CellStyle24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCell13.Style = CellStyle24
        Me.TextBoxCell13.TabIndex = 13
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 870
    End Sub

    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell8 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell9 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell10 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell11 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell12 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TextBoxCell13 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents CornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell

End Class
