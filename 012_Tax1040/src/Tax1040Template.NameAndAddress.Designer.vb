Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim CombinedCellStyle1 As GrapeCity.Win.MultiRow.CombinedCellStyle
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder4 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder5 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder6 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder7 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder8 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder9 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder10 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder11 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder12 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tax1040Template))
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border23 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border24 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder13 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle53 As GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder14 As GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle54 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border25 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle55 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border26 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle56 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border27 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle57 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border28 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle58 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border29 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle59 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border30 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle60 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border31 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle61 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border32 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle62 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border33 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle63 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border34 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle64 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border35 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle65 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border36 As GrapeCity.Win.MultiRow.Border
        Dim CellStyle66 As GrapeCity.Win.MultiRow.CellStyle
        Dim Border37 As GrapeCity.Win.MultiRow.Border
        Dim Line1 As GrapeCity.Win.MultiRow.Line
        Dim LabelCellSize1 As System.Drawing.Size
        Dim TextBoxCellSize1 As System.Drawing.Size
        Dim ImageCellSize1 As System.Drawing.Size
        Dim CheckBoxCellSize1 As System.Drawing.Size
        Me.textBoxCell4.Name = "textBoxCell4"
        TextBoxCellSize1 = New System.Drawing.Size(486, 20)
        Me.textBoxCell4.Size = TextBoxCellSize1
        RoundedBorder4 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder4.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder4.Right = Line1
        CellStyle28 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle28.Border = RoundedBorder4
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle28})
        Me.textBoxCell4.Style = CombinedCellStyle1
        Me.textBoxCell4.TabIndex = 20
        Me.labelCell20.Location = New System.Drawing.Point(0, 142)
        Me.labelCell20.Name = "labelCell20"
        Me.labelCell20.ReadOnly = False
        Me.labelCell20.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(95, 21)
        Me.labelCell20.Size = LabelCellSize1
        Border10 = New GrapeCity.Win.MultiRow.Border()
        CellStyle29 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle29.Border = Border10
        Me.labelCell20.Style = CellStyle29
        Me.labelCell20.TabIndex = 21
        Me.labelCell21.Location = New System.Drawing.Point(129, 142)
        Me.labelCell21.Name = "labelCell21"
        Me.labelCell21.ReadOnly = False
        Me.labelCell21.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(586, 21)
        Me.labelCell21.Size = LabelCellSize1
        RoundedBorder5 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder5.Right = Line1
        CellStyle30 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle30.Border = RoundedBorder5
        Me.labelCell21.Style = CellStyle30
        Me.labelCell21.TabIndex = 23
        Me.labelCell21.Value = "City, town or post office, state, and ZIP code, If you have a foreign address, see" & _
            " instructions"
        Me.labelCell22.Location = New System.Drawing.Point(0, 163)
        Me.labelCell22.Name = "labelCell22"
        Me.labelCell22.ReadOnly = False
        Me.labelCell22.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(95, 20)
        Me.labelCell22.Size = LabelCellSize1
        Border11 = New GrapeCity.Win.MultiRow.Border()
        CellStyle31 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle31.Border = Border11
        CellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.labelCell22.Style = CellStyle31
        Me.labelCell22.TabIndex = 24
        Me.labelCell22.Value = "Presidential"
        Me.textBoxCell7.Location = New System.Drawing.Point(129, 163)
        Me.textBoxCell7.Name = "textBoxCell7"
        TextBoxCellSize1 = New System.Drawing.Size(586, 20)
        Me.textBoxCell7.Size = TextBoxCellSize1
        RoundedBorder6 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder6.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder6.BottomRightCornerLine = Line1
        RoundedBorder6.BottomRightCornerRadius = 0.5!
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder6.Right = Line1
        CellStyle32 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle32.Border = RoundedBorder6
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle32})
        Me.textBoxCell7.Style = CombinedCellStyle1
        Me.textBoxCell7.TabIndex = 26
        Me.labelCell25.Location = New System.Drawing.Point(0, 183)
        Me.labelCell25.Name = "labelCell25"
        Me.labelCell25.ReadOnly = False
        Me.labelCell25.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(113, 19)
        Me.labelCell25.Size = LabelCellSize1
        Border12 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border12.Bottom = Line1
        CellStyle33 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle33.Border = Border12
        CellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.labelCell25.Style = CellStyle33
        Me.labelCell25.TabIndex = 27
        Me.labelCell25.Value = "Election Campaign"
        Me.labelCell27.Location = New System.Drawing.Point(129, 183)
        Me.labelCell27.Name = "labelCell27"
        Me.labelCell27.ReadOnly = False
        Me.labelCell27.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(586, 19)
        Me.labelCell27.Size = LabelCellSize1
        Border13 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border13.Bottom = Line1
        CellStyle34 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle34.Border = Border13
        CellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.labelCell27.Style = CellStyle34
        Me.labelCell27.TabIndex = 29
        Me.labelCell27.Value = "Check here if you, or your spouse if filing jointly, want $3 to go to this fund " & _
            ".  .  .  ."
        Me.textBoxCell5.Location = New System.Drawing.Point(426, 0)
        Me.textBoxCell5.Name = "textBoxCell5"
        TextBoxCellSize1 = New System.Drawing.Size(63, 20)
        Me.textBoxCell5.Size = TextBoxCellSize1
        RoundedBorder7 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder7.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder7.Top = Line1
        CellStyle35 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle35.Border = RoundedBorder7
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle35})
        Me.textBoxCell5.Style = CombinedCellStyle1
        Me.textBoxCell5.TabIndex = 30
        Me.labelCell29.Location = New System.Drawing.Point(426, 20)
        Me.labelCell29.Name = "labelCell29"
        Me.labelCell29.ReadOnly = False
        Me.labelCell29.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(289, 20)
        Me.labelCell29.Size = LabelCellSize1
        RoundedBorder8 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder8.Right = Line1
        CellStyle36 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle36.Border = RoundedBorder8
        Me.labelCell29.Style = CellStyle36
        Me.labelCell29.TabIndex = 31
        Me.labelCell29.Value = "Last name"
        Me.textBoxCell454.Location = New System.Drawing.Point(426, 40)
        Me.textBoxCell454.Name = "textBoxCell454"
        TextBoxCellSize1 = New System.Drawing.Size(289, 21)
        Me.textBoxCell454.Size = TextBoxCellSize1
        Me.textBoxCell454.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.textBoxCell454.TabIndex = 32
        Me.labelCell31.Location = New System.Drawing.Point(426, 61)
        Me.labelCell31.Name = "labelCell31"
        Me.labelCell31.ReadOnly = False
        Me.labelCell31.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(289, 20)
        Me.labelCell31.Size = LabelCellSize1
        RoundedBorder9 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder9.Right = Line1
        CellStyle37 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle37.Border = RoundedBorder9
        Me.labelCell31.Style = CellStyle37
        Me.labelCell31.TabIndex = 33
        Me.labelCell31.Value = "Last name"
        Me.textBoxCell464.Location = New System.Drawing.Point(426, 81)
        Me.textBoxCell464.Name = "textBoxCell464"
        TextBoxCellSize1 = New System.Drawing.Size(289, 20)
        Me.textBoxCell464.Size = TextBoxCellSize1
        Me.textBoxCell464.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.textBoxCell464.TabIndex = 34
        Me.textBoxCell6.Location = New System.Drawing.Point(567, 0)
        Me.textBoxCell6.Name = "textBoxCell6"
        TextBoxCellSize1 = New System.Drawing.Size(48, 20)
        Me.textBoxCell6.Size = TextBoxCellSize1
        RoundedBorder10 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder10.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder10.Top = Line1
        CellStyle38 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle38.Border = RoundedBorder10
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle38})
        Me.textBoxCell6.Style = CombinedCellStyle1
        Me.textBoxCell6.TabIndex = 40
        Me.textBoxCell3.Location = New System.Drawing.Point(489, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Selectable = False
        TextBoxCellSize1 = New System.Drawing.Size(78, 20)
        Me.textBoxCell3.Size = TextBoxCellSize1
        RoundedBorder11 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder11.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder11.Top = Line1
        CellStyle39 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle39.Border = RoundedBorder11
        Me.textBoxCell3.Style = CellStyle39
        Me.textBoxCell3.TabIndex = 50
        Me.textBoxCell3.Value = ",2010,ending"
        Me.textBoxCell8.Location = New System.Drawing.Point(652, 0)
        Me.textBoxCell8.Name = "textBoxCell8"
        TextBoxCellSize1 = New System.Drawing.Size(63, 20)
        Me.textBoxCell8.Size = TextBoxCellSize1
        RoundedBorder12 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder12.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder12.Right = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder12.Top = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder12.TopRightCornerLine = Line1
        RoundedBorder12.TopRightCornerRadius = 0.5!
        CellStyle40 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle40.Border = RoundedBorder12
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle40})
        Me.textBoxCell8.Style = CombinedCellStyle1
        Me.textBoxCell8.TabIndex = 60
        Me.labelCell66.Location = New System.Drawing.Point(738, 20)
        Me.labelCell66.Name = "labelCell66"
        Me.labelCell66.ReadOnly = False
        Me.labelCell66.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(195, 20)
        Me.labelCell66.Size = LabelCellSize1
        Border14 = New GrapeCity.Win.MultiRow.Border()
        CellStyle41 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle41.Border = Border14
        Me.labelCell66.Style = CellStyle41
        Me.labelCell66.TabIndex = 71
        Me.labelCell66.Value = "Your social security number"
        Me.textBoxCell10.Location = New System.Drawing.Point(738, 40)
        Me.textBoxCell10.Name = "textBoxCell10"
        TextBoxCellSize1 = New System.Drawing.Size(77, 21)
        Me.textBoxCell10.Size = TextBoxCellSize1
        Border15 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border15.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(4, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border15.Right = Line1
        CellStyle42 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle42.Border = Border15
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle42})
        Me.textBoxCell10.Style = CombinedCellStyle1
        Me.textBoxCell10.TabIndex = 72
        Me.labelCell68.Location = New System.Drawing.Point(738, 61)
        Me.labelCell68.Name = "labelCell68"
        Me.labelCell68.ReadOnly = False
        Me.labelCell68.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(195, 20)
        Me.labelCell68.Size = LabelCellSize1
        Border16 = New GrapeCity.Win.MultiRow.Border()
        CellStyle43 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle43.Border = Border16
        Me.labelCell68.Style = CellStyle43
        Me.labelCell68.TabIndex = 73
        Me.labelCell68.Value = "Spouse's social security number"
        Me.textBoxCell11.Location = New System.Drawing.Point(738, 81)
        Me.textBoxCell11.Name = "textBoxCell11"
        TextBoxCellSize1 = New System.Drawing.Size(77, 20)
        Me.textBoxCell11.Size = TextBoxCellSize1
        Border17 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border17.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(4, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border17.Right = Line1
        CellStyle44 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle44.Border = Border17
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle44})
        Me.textBoxCell11.Style = CombinedCellStyle1
        Me.textBoxCell11.TabIndex = 74
        Me.imageCell2.Location = New System.Drawing.Point(738, 101)
        Me.imageCell2.Name = "imageCell2"
        Me.imageCell2.ReadOnly = False
        Me.imageCell2.Selectable = False
        ImageCellSize1 = New System.Drawing.Size(195, 41)
        Me.imageCell2.Size = ImageCellSize1
        Border18 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border18.Bottom = Line1
        CellStyle45 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle45.Border = Border18
        Me.imageCell2.Style = CellStyle45
        Me.imageCell2.TabIndex = 75
        Me.imageCell2.Value = resources.GetObject("imageCell2.Value")
        Me.labelCell72.Location = New System.Drawing.Point(738, 142)
        Me.labelCell72.Name = "labelCell72"
        Me.labelCell72.ReadOnly = False
        Me.labelCell72.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(195, 41)
        Me.labelCell72.Size = LabelCellSize1
        Border19 = New GrapeCity.Win.MultiRow.Border()
        CellStyle46 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle46.Border = Border19
        CellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        CellStyle46.Multiline = CType(1, GrapeCity.Win.MultiRow.MultiRowTriState)
        Me.labelCell72.Style = CellStyle46
        Me.labelCell72.TabIndex = 77
        Me.labelCell72.Value = "Checking a box below will not change you tax or refund."
        Me.checkBoxCell1.Location = New System.Drawing.Point(738, 183)
        Me.checkBoxCell1.Name = "checkBoxCell1"
        CheckBoxCellSize1 = New System.Drawing.Size(77, 19)
        Me.checkBoxCell1.Size = CheckBoxCellSize1
        Border20 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border20.Bottom = Line1
        CellStyle47 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle47.Border = Border20
        Me.checkBoxCell1.Style = CellStyle47
        Me.checkBoxCell1.TabIndex = 79
        Me.checkBoxCell1.Text = " You"
        Me.textBoxCell12.Location = New System.Drawing.Point(815, 40)
        Me.textBoxCell12.Name = "textBoxCell12"
        TextBoxCellSize1 = New System.Drawing.Size(42, 21)
        Me.textBoxCell12.Size = TextBoxCellSize1
        Border21 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border21.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(4, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border21.Right = Line1
        CellStyle48 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle48.Border = Border21
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle48})
        Me.textBoxCell12.Style = CombinedCellStyle1
        Me.textBoxCell12.TabIndex = 82
        Me.textBoxCell13.Location = New System.Drawing.Point(815, 81)
        Me.textBoxCell13.Name = "textBoxCell13"
        TextBoxCellSize1 = New System.Drawing.Size(42, 20)
        Me.textBoxCell13.Size = TextBoxCellSize1
        Border22 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border22.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(4, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border22.Left = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(4, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border22.Right = Line1
        CellStyle49 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle49.Border = Border22
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle49})
        Me.textBoxCell13.Style = CombinedCellStyle1
        Me.textBoxCell13.TabIndex = 84
        Me.textBoxCell14.Location = New System.Drawing.Point(857, 40)
        Me.textBoxCell14.Name = "textBoxCell14"
        TextBoxCellSize1 = New System.Drawing.Size(76, 21)
        Me.textBoxCell14.Size = TextBoxCellSize1
        Border23 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border23.Bottom = Line1
        CellStyle50 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle50.Border = Border23
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle50})
        Me.textBoxCell14.Style = CombinedCellStyle1
        Me.textBoxCell14.TabIndex = 92
        Me.textBoxCell15.Location = New System.Drawing.Point(857, 81)
        Me.textBoxCell15.Name = "textBoxCell15"
        TextBoxCellSize1 = New System.Drawing.Size(76, 20)
        Me.textBoxCell15.Size = TextBoxCellSize1
        Border24 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border24.Bottom = Line1
        CellStyle51 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle51.Border = Border24
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle51})
        Me.textBoxCell15.Style = CombinedCellStyle1
        Me.textBoxCell15.TabIndex = 94
        Me.labelCell11.Location = New System.Drawing.Point(615, 0)
        Me.labelCell11.Name = "labelCell11"
        Me.labelCell11.ReadOnly = False
        Me.labelCell11.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(37, 20)
        Me.labelCell11.Size = LabelCellSize1
        RoundedBorder13 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder13.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder13.Top = Line1
        CellStyle52 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle52.Border = RoundedBorder13
        CellStyle52.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell11.Style = CellStyle52
        Me.labelCell11.TabIndex = 100
        Me.labelCell11.Value = ",20"
        Me.labelCell24.Location = New System.Drawing.Point(615, 101)
        Me.labelCell24.Name = "labelCell24"
        Me.labelCell24.ReadOnly = False
        Me.labelCell24.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(100, 21)
        Me.labelCell24.Size = LabelCellSize1
        RoundedBorder14 = New GrapeCity.Win.MultiRow.RoundedBorder()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        RoundedBorder14.Right = Line1
        CellStyle53 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle53.Border = RoundedBorder14
        CellStyle53.TextAlign = CType(2, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.labelCell24.Style = CellStyle53
        Me.labelCell24.TabIndex = 104
        Me.labelCell24.Value = "Apt.no."
        Me.textBoxCell9.Location = New System.Drawing.Point(615, 122)
        Me.textBoxCell9.Name = "textBoxCell9"
        TextBoxCellSize1 = New System.Drawing.Size(100, 20)
        Me.textBoxCell9.Size = TextBoxCellSize1
        Border25 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border25.Bottom = Line1
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border25.Right = Line1
        CellStyle54 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle54.Border = Border25
        CombinedCellStyle1 = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle54})
        Me.textBoxCell9.Style = CombinedCellStyle1
        Me.textBoxCell9.TabIndex = 107
        Me.labelCell19.Location = New System.Drawing.Point(715, 0)
        Me.labelCell19.Name = "labelCell19"
        Me.labelCell19.ReadOnly = False
        Me.labelCell19.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(218, 20)
        Me.labelCell19.Size = LabelCellSize1
        Border26 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border26.Bottom = Line1
        CellStyle55 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle55.Border = Border26
        CellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        CellStyle55.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle55.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.labelCell19.Style = CellStyle55
        Me.labelCell19.TabIndex = 108
        Me.labelCell19.Value = "OMB No. 1545-0074"
        Me.labelCell23.Location = New System.Drawing.Point(715, 20)
        Me.labelCell23.Name = "labelCell23"
        Me.labelCell23.ReadOnly = False
        Me.labelCell23.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 20)
        Me.labelCell23.Size = LabelCellSize1
        Border27 = New GrapeCity.Win.MultiRow.Border()
        CellStyle56 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle56.Border = Border27
        Me.labelCell23.Style = CellStyle56
        Me.labelCell23.TabIndex = 109
        Me.labelCell28.Location = New System.Drawing.Point(715, 40)
        Me.labelCell28.Name = "labelCell28"
        Me.labelCell28.ReadOnly = False
        Me.labelCell28.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 21)
        Me.labelCell28.Size = LabelCellSize1
        Border28 = New GrapeCity.Win.MultiRow.Border()
        CellStyle57 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle57.Border = Border28
        CellStyle57.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell28.Style = CellStyle57
        Me.labelCell28.TabIndex = 110
        Me.labelCell33.Location = New System.Drawing.Point(715, 61)
        Me.labelCell33.Name = "labelCell33"
        Me.labelCell33.ReadOnly = False
        Me.labelCell33.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 20)
        Me.labelCell33.Size = LabelCellSize1
        Border29 = New GrapeCity.Win.MultiRow.Border()
        CellStyle58 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle58.Border = Border29
        Me.labelCell33.Style = CellStyle58
        Me.labelCell33.TabIndex = 111
        Me.labelCell34.Location = New System.Drawing.Point(715, 81)
        Me.labelCell34.Name = "labelCell34"
        Me.labelCell34.ReadOnly = False
        Me.labelCell34.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 20)
        Me.labelCell34.Size = LabelCellSize1
        Border30 = New GrapeCity.Win.MultiRow.Border()
        CellStyle59 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle59.Border = Border30
        CellStyle59.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell34.Style = CellStyle59
        Me.labelCell34.TabIndex = 112
        Me.labelCell35.Location = New System.Drawing.Point(715, 101)
        Me.labelCell35.Name = "labelCell35"
        Me.labelCell35.ReadOnly = False
        Me.labelCell35.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 41)
        Me.labelCell35.Size = LabelCellSize1
        Border31 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border31.Bottom = Line1
        CellStyle60 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle60.Border = Border31
        Me.labelCell35.Style = CellStyle60
        Me.labelCell35.TabIndex = 113
        Me.labelCell38.Location = New System.Drawing.Point(715, 142)
        Me.labelCell38.Name = "labelCell38"
        Me.labelCell38.ReadOnly = False
        Me.labelCell38.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 21)
        Me.labelCell38.Size = LabelCellSize1
        Border32 = New GrapeCity.Win.MultiRow.Border()
        CellStyle61 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle61.Border = Border32
        Me.labelCell38.Style = CellStyle61
        Me.labelCell38.TabIndex = 115
        Me.labelCell39.Location = New System.Drawing.Point(715, 163)
        Me.labelCell39.Name = "labelCell39"
        Me.labelCell39.ReadOnly = False
        Me.labelCell39.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(23, 20)
        Me.labelCell39.Size = LabelCellSize1
        Border33 = New GrapeCity.Win.MultiRow.Border()
        CellStyle62 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle62.Border = Border33
        Me.labelCell39.Style = CellStyle62
        Me.labelCell39.TabIndex = 116
        Me.imageCell4.Location = New System.Drawing.Point(715, 183)
        Me.imageCell4.Name = "imageCell4"
        Me.imageCell4.ReadOnly = False
        Me.imageCell4.Selectable = False
        ImageCellSize1 = New System.Drawing.Size(23, 19)
        Me.imageCell4.Size = ImageCellSize1
        Border34 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border34.Bottom = Line1
        CellStyle63 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle63.Border = Border34
        Me.imageCell4.Style = CellStyle63
        Me.imageCell4.TabIndex = 117
        Me.imageCell4.Value = resources.GetObject("imageCell4.Value")
        Me.imageCell3.Location = New System.Drawing.Point(113, 183)
        Me.imageCell3.Name = "imageCell3"
        Me.imageCell3.ReadOnly = False
        Me.imageCell3.Selectable = False
        ImageCellSize1 = New System.Drawing.Size(16, 19)
        Me.imageCell3.Size = ImageCellSize1
        Border35 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border35.Bottom = Line1
        CellStyle64 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle64.Border = Border35
        Me.imageCell3.Style = CellStyle64
        Me.imageCell3.TabIndex = 127
        Me.imageCell3.Value = resources.GetObject("imageCell3.Value")
        Me.checkBoxCell3.Location = New System.Drawing.Point(815, 183)
        Me.checkBoxCell3.Name = "checkBoxCell3"
        CheckBoxCellSize1 = New System.Drawing.Size(118, 19)
        Me.checkBoxCell3.Size = CheckBoxCellSize1
        Border36 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border36.Bottom = Line1
        CellStyle65 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle65.Border = Border36
        Me.checkBoxCell3.Style = CellStyle65
        Me.checkBoxCell3.TabIndex = 128
        Me.checkBoxCell3.Text = "  Spouse"
        Me.labelCell12.Location = New System.Drawing.Point(0, 202)
        Me.labelCell12.Name = "labelCell12"
        Me.labelCell12.ReadOnly = False
        Me.labelCell12.Selectable = False
        LabelCellSize1 = New System.Drawing.Size(130, 42)
        Me.labelCell12.Size = LabelCellSize1
        Border37 = New GrapeCity.Win.MultiRow.Border()
        Line1 = New GrapeCity.Win.MultiRow.Line(CType(12, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.Black)
        Border37.Top = Line1
        CellStyle66 = New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle66.Border = Border37
        CellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.labelCell12.Style = CellStyle66
        Me.labelCell12.TabIndex = 129
        Me.labelCell12.Value = "Filing Status"
        Me.checkBoxCell2.Location = New System.Drawing.Point(161, 202)
        Me.checkBoxCell2.Name = "checkBoxCell2"
    End Sub

End Class
