Imports System.ComponentModel
Imports System.Resources
Imports GrapeCity.Win.MultiRow

Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Tax1040Template))
        Dim CellStyle1 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder1 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder2 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder3 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder4 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder5 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder6 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder7 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder8 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder9 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder10 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder11 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle12 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder12 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle13 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder13 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle14 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder14 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder15 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle16 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder16 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle17 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder17 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle18 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder18 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle19 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder19 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle20 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder20 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle21 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder21 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle22 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder22 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle23 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder23 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle24 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder24 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle25 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder25 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle26 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder26 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle27 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder27 As New GrapeCity.Win.MultiRow.Border
        Dim CellStyle28 As New GrapeCity.Win.MultiRow.CellStyle
        Dim MultiRowBorder28 As New GrapeCity.Win.MultiRow.Border
        MultiRowBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder1.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle1.Border = MultiRowBorder1
        Me.textBoxCell309.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle1})
        Me.textBoxCell309.TabIndex = 743
        Me.textBoxCell310.Location = New System.Drawing.Point(633, 1035)
        Me.textBoxCell310.Name = "textBoxCell310"
        Me.textBoxCell310.Size = New System.Drawing.Size(64, 21)
        MultiRowBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle2.Border = MultiRowBorder2
        Me.textBoxCell310.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2})
        Me.textBoxCell310.TabIndex = 744
        Me.textBoxCell311.Location = New System.Drawing.Point(633, 888)
        Me.textBoxCell311.Name = "textBoxCell311"
        Me.textBoxCell311.Size = New System.Drawing.Size(64, 21)
        MultiRowBorder3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle3.Border = MultiRowBorder3
        Me.textBoxCell311.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle3})
        Me.textBoxCell311.TabIndex = 745
        Me.textBoxCell312.Location = New System.Drawing.Point(633, 909)
        Me.textBoxCell312.Name = "textBoxCell312"
        Me.textBoxCell312.Size = New System.Drawing.Size(64, 42)
        MultiRowBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle4.Border = MultiRowBorder4
        Me.textBoxCell312.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle4})
        Me.textBoxCell312.TabIndex = 746
        Me.textBoxCell314.Location = New System.Drawing.Point(633, 972)
        Me.textBoxCell314.Name = "textBoxCell314"
        Me.textBoxCell314.Size = New System.Drawing.Size(64, 21)
        MultiRowBorder5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder5.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle5.Border = MultiRowBorder5
        Me.textBoxCell314.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle5})
        Me.textBoxCell314.TabIndex = 749
        Me.textBoxCell316.Location = New System.Drawing.Point(860, 888)
        Me.textBoxCell316.Name = "textBoxCell316"
        Me.textBoxCell316.ReadOnly = True
        Me.textBoxCell316.Selectable = False
        Me.textBoxCell316.Size = New System.Drawing.Size(77, 315)
        MultiRowBorder6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle6.Border = MultiRowBorder6
        Me.textBoxCell316.Style = CellStyle6
        Me.textBoxCell316.TabIndex = 751
        Me.textBoxCell329.Location = New System.Drawing.Point(860, 1203)
        Me.textBoxCell329.Name = "textBoxCell329"
        Me.textBoxCell329.ReadOnly = True
        Me.textBoxCell329.Size = New System.Drawing.Size(77, 21)
        MultiRowBorder7.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        MultiRowBorder7.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder7.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        CellStyle7.Border = MultiRowBorder7
        Me.textBoxCell329.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle7})
        Me.textBoxCell329.TabIndex = 764
        Me.textBoxCell337.Location = New System.Drawing.Point(512, 888)
        Me.textBoxCell337.Name = "textBoxCell337"
        Me.textBoxCell337.ReadOnly = True
        Me.textBoxCell337.Selectable = False
        Me.textBoxCell337.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle8.Border = MultiRowBorder8
        CellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell337.Style = CellStyle8
        Me.textBoxCell337.TabIndex = 772
        Me.textBoxCell337.Value = "23"
        Me.textBoxCell336.Location = New System.Drawing.Point(512, 909)
        Me.textBoxCell336.Name = "textBoxCell336"
        Me.textBoxCell336.ReadOnly = True
        Me.textBoxCell336.Selectable = False
        Me.textBoxCell336.Size = New System.Drawing.Size(39, 42)
        MultiRowBorder9.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder9.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder9.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder9.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle9.Border = MultiRowBorder9
        CellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell336.Style = CellStyle9
        Me.textBoxCell336.TabIndex = 776
        Me.textBoxCell336.Value = "24"
        Me.textBoxCell282.Location = New System.Drawing.Point(512, 951)
        Me.textBoxCell282.Name = "textBoxCell282"
        Me.textBoxCell282.ReadOnly = True
        Me.textBoxCell282.Selectable = False
        Me.textBoxCell282.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder10.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder10.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder10.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle10.Border = MultiRowBorder10
        CellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell282.Style = CellStyle10
        Me.textBoxCell282.TabIndex = 781
        Me.textBoxCell282.Value = "25"
        Me.textBoxCell284.Location = New System.Drawing.Point(551, 951)
        Me.textBoxCell284.Name = "textBoxCell284"
        Me.textBoxCell284.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder11.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder11.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle11.Border = MultiRowBorder11
        Me.textBoxCell284.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle11})
        Me.textBoxCell284.TabIndex = 783
        Me.textBoxCell313.Location = New System.Drawing.Point(551, 972)
        Me.textBoxCell313.Name = "textBoxCell313"
        Me.textBoxCell313.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder12.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder12.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder12.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder12.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle12.Border = MultiRowBorder12
        Me.textBoxCell313.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle12})
        Me.textBoxCell313.TabIndex = 784
        Me.textBoxCell338.Location = New System.Drawing.Point(512, 993)
        Me.textBoxCell338.Name = "textBoxCell338"
        Me.textBoxCell338.ReadOnly = True
        Me.textBoxCell338.Selectable = False
        Me.textBoxCell338.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder13.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder13.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder13.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle13.Border = MultiRowBorder13
        CellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell338.Style = CellStyle13
        Me.textBoxCell338.TabIndex = 789
        Me.textBoxCell338.Value = "27"
        Me.textBoxCell340.Location = New System.Drawing.Point(551, 993)
        Me.textBoxCell340.Name = "textBoxCell340"
        Me.textBoxCell340.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder14.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder14.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder14.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder14.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle14.Border = MultiRowBorder14
        Me.textBoxCell340.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle14})
        Me.textBoxCell340.TabIndex = 791
        Me.textBoxCell345.Location = New System.Drawing.Point(512, 1014)
        Me.textBoxCell345.Name = "textBoxCell345"
        Me.textBoxCell345.ReadOnly = True
        Me.textBoxCell345.Selectable = False
        Me.textBoxCell345.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder15.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder15.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder15.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder15.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle15.Border = MultiRowBorder15
        CellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell345.Style = CellStyle15
        Me.textBoxCell345.TabIndex = 796
        Me.textBoxCell345.Value = "28"
        Me.textBoxCell347.Location = New System.Drawing.Point(551, 1014)
        Me.textBoxCell347.Name = "textBoxCell347"
        Me.textBoxCell347.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder16.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder16.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder16.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder16.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle16.Border = MultiRowBorder16
        Me.textBoxCell347.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle16})
        Me.textBoxCell347.TabIndex = 798
        Me.textBoxCell349.Location = New System.Drawing.Point(512, 1161)
        Me.textBoxCell349.Name = "textBoxCell349"
        Me.textBoxCell349.ReadOnly = True
        Me.textBoxCell349.Selectable = False
        Me.textBoxCell349.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder17.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder17.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder17.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder17.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle17.Border = MultiRowBorder17
        CellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell349.Style = CellStyle17
        Me.textBoxCell349.TabIndex = 803
        Me.textBoxCell349.Value = "35"
        Me.textBoxCell351.Location = New System.Drawing.Point(551, 1161)
        Me.textBoxCell351.Name = "textBoxCell351"
        Me.textBoxCell351.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder18.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder18.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder18.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder18.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle18.Border = MultiRowBorder18
        Me.textBoxCell351.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle18})
        Me.textBoxCell351.TabIndex = 805
        Me.textBoxCell352.Location = New System.Drawing.Point(633, 1161)
        Me.textBoxCell352.Name = "textBoxCell352"
        Me.textBoxCell352.Size = New System.Drawing.Size(64, 21)
        MultiRowBorder19.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder19.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder19.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder19.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle19.Border = MultiRowBorder19
        Me.textBoxCell352.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle19})
        Me.textBoxCell352.TabIndex = 806
        Me.textBoxCell379.Location = New System.Drawing.Point(512, 1035)
        Me.textBoxCell379.Name = "textBoxCell379"
        Me.textBoxCell379.ReadOnly = True
        Me.textBoxCell379.Selectable = False
        Me.textBoxCell379.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder20.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder20.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder20.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder20.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle20.Border = MultiRowBorder20
        CellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell379.Style = CellStyle20
        Me.textBoxCell379.TabIndex = 833
        Me.textBoxCell379.Value = "29"
        Me.textBoxCell381.Location = New System.Drawing.Point(551, 1035)
        Me.textBoxCell381.Name = "textBoxCell381"
        Me.textBoxCell381.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder21.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder21.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder21.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder21.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle21.Border = MultiRowBorder21
        Me.textBoxCell381.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle21})
        Me.textBoxCell381.TabIndex = 835
        Me.textBoxCell386.Location = New System.Drawing.Point(512, 1056)
        Me.textBoxCell386.Name = "textBoxCell386"
        Me.textBoxCell386.ReadOnly = True
        Me.textBoxCell386.Selectable = False
        Me.textBoxCell386.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder22.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder22.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder22.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder22.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle22.Border = MultiRowBorder22
        CellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell386.Style = CellStyle22
        Me.textBoxCell386.TabIndex = 840
        Me.textBoxCell386.Value = "30"
        Me.imageCell15.Location = New System.Drawing.Point(354, 1077)
        Me.imageCell15.Name = "imageCell15"
        Me.imageCell15.Selectable = False
        Me.imageCell15.Size = New System.Drawing.Size(18, 21)
        CellStyle23.Border = MultiRowBorder23
        Me.imageCell15.Style = CellStyle23
        Me.imageCell15.TabIndex = 841
        Me.imageCell15.Value = resources.GetObject("imageCell15.Value")
        Me.textBoxCell388.Location = New System.Drawing.Point(372, 1077)
        Me.textBoxCell388.Name = "textBoxCell388"
        Me.textBoxCell388.Size = New System.Drawing.Size(48, 21)
        MultiRowBorder24.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder24.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle24.Border = MultiRowBorder24
        Me.textBoxCell388.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle24})
        Me.textBoxCell388.TabIndex = 842
        Me.textBoxCell389.Location = New System.Drawing.Point(420, 1077)
        Me.textBoxCell389.Name = "textBoxCell389"
        Me.textBoxCell389.Size = New System.Drawing.Size(34, 21)
        MultiRowBorder25.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder25.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder25.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle25.Border = MultiRowBorder25
        Me.textBoxCell389.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle25})
        Me.textBoxCell389.TabIndex = 843
        Me.textBoxCell390.Location = New System.Drawing.Point(454, 1077)
        Me.textBoxCell390.Name = "textBoxCell390"
        Me.textBoxCell390.Size = New System.Drawing.Size(58, 21)
        MultiRowBorder26.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder26.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder26.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle26.Border = MultiRowBorder26
        Me.textBoxCell390.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle26})
        Me.textBoxCell390.TabIndex = 844
        Me.textBoxCell391.Location = New System.Drawing.Point(512, 1077)
        Me.textBoxCell391.Name = "textBoxCell391"
        Me.textBoxCell391.ReadOnly = True
        Me.textBoxCell391.Selectable = False
        Me.textBoxCell391.Size = New System.Drawing.Size(39, 21)
        MultiRowBorder27.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder27.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder27.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder27.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle27.Border = MultiRowBorder27
        CellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell391.Style = CellStyle27
        Me.textBoxCell391.TabIndex = 845
        Me.textBoxCell391.Value = "31"
        Me.textBoxCell393.Location = New System.Drawing.Point(551, 1077)
        Me.textBoxCell393.Name = "textBoxCell393"
        Me.textBoxCell393.Size = New System.Drawing.Size(82, 21)
        MultiRowBorder28.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder28.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder28.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        MultiRowBorder28.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle28.Border = MultiRowBorder28
        Me.textBoxCell393.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle28})
        Me.textBoxCell393.TabIndex = 847
        Me.textBoxCell394.Location = New System.Drawing.Point(633, 1077)
        Me.textBoxCell394.Name = "textBoxCell394"
        Me.textBoxCell394.Size = New System.Drawing.Size(64, 21)
    End Sub

#End Region

End Class
