Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder1 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder2 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder3 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder4 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder5 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder6 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim RoundedBorder7 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tax1040Template))
        Me.Row.Cells.Add(Me.labelCell100)
        Me.Row.Cells.Add(Me.labelCell88)
        Me.Row.Cells.Add(Me.checkBoxCell17)
        Me.Row.Cells.Add(Me.labelCell89)
        Me.Row.Cells.Add(Me.checkBoxCell18)
        Me.Row.Cells.Add(Me.labelCell133)
        Me.Row.Cells.Add(Me.checkBoxCell20)
        Me.Row.Cells.Add(Me.textBoxCell516)
        Me.Row.Cells.Add(Me.labelCell90)
        Me.Row.Cells.Add(Me.labelCell114)
        Me.Row.Cells.Add(Me.checkBoxCell22)
        Me.Row.Cells.Add(Me.labelCell115)
        Me.Row.Cells.Add(Me.checkBoxCell23)
        Me.Row.Cells.Add(Me.textBoxCell251)
        Me.Row.Cells.Add(Me.labelCell80)
        Me.Row.Cells.Add(Me.labelCell94)
        Me.Row.Cells.Add(Me.labelCell95)
        Me.Row.Cells.Add(Me.labelCell145)
        Me.Row.Cells.Add(Me.textBoxCell263)
        Me.Row.Cells.Add(Me.labelCell107)
        Me.Row.Cells.Add(Me.labelCell108)
        Me.Row.Cells.Add(Me.labelCell109)
        Me.Row.Cells.Add(Me.labelCell146)
        Me.Row.Cells.Add(Me.textBoxCell264)
        Me.Row.Cells.Add(Me.labelCell117)
        Me.Row.Cells.Add(Me.labelCell118)
        Me.Row.Cells.Add(Me.labelCell147)
        Me.Row.Cells.Add(Me.textBoxCell275)
        Me.Row.Cells.Add(Me.labelCell126)
        Me.Row.Cells.Add(Me.labelCell127)
        Me.Row.Cells.Add(Me.labelCell148)
        Me.Row.Cells.Add(Me.textBoxCell278)
        Me.Row.Cells.Add(Me.labelCell136)
        Me.Row.Cells.Add(Me.labelCell137)
        Me.Row.Cells.Add(Me.labelCell149)
        Me.Row.Cells.Add(Me.textBoxCell303)
        Me.Row.Cells.Add(Me.textBoxCell315)
        Me.Row.Cells.Add(Me.textBoxCell317)
        Me.Row.Cells.Add(Me.textBoxCell318)
        Me.Row.Cells.Add(Me.textBoxCell321)
        Me.Row.Cells.Add(Me.textBoxCell323)
        Me.Row.Cells.Add(Me.textBoxCell319)
        Me.Row.Cells.Add(Me.textBoxCell322)
        Me.Row.Cells.Add(Me.textBoxCell324)
        Me.Row.Cells.Add(Me.textBoxCell325)
        Me.Row.Cells.Add(Me.textBoxCell326)
        Me.Row.Cells.Add(Me.textBoxCell327)
        Me.Row.Cells.Add(Me.textBoxCell328)
        Me.Row.Cells.Add(Me.textBoxCell341)
        Me.Row.Cells.Add(Me.textBoxCell342)
        Me.Row.Cells.Add(Me.textBoxCell343)
        Me.Row.Cells.Add(Me.textBoxCell344)
        Me.Row.Cells.Add(Me.textBoxCell346)
        Me.Row.Cells.Add(Me.textBoxCell348)
        Me.Row.Cells.Add(Me.textBoxCell357)
        Me.Row.Cells.Add(Me.textBoxCell358)
        Me.Row.Cells.Add(Me.textBoxCell359)
        Me.Row.Cells.Add(Me.textBoxCell360)
        Me.Row.Cells.Add(Me.textBoxCell361)
        Me.Row.Cells.Add(Me.textBoxCell362)
        Me.Row.Cells.Add(Me.textBoxCell368)
        Me.Row.Cells.Add(Me.textBoxCell369)
        Me.Row.Cells.Add(Me.textBoxCell370)
        Me.Row.Cells.Add(Me.textBoxCell371)
        Me.Row.Cells.Add(Me.textBoxCell372)
        Me.Row.Cells.Add(Me.textBoxCell373)
        Me.Row.Cells.Add(Me.textBoxCell380)
        Me.Row.Cells.Add(Me.textBoxCell382)
        Me.Row.Cells.Add(Me.textBoxCell383)
        Me.Row.Cells.Add(Me.textBoxCell384)
        Me.Row.Cells.Add(Me.textBoxCell385)
        Me.Row.Cells.Add(Me.textBoxCell387)
        Me.Row.Cells.Add(Me.textBoxCell399)
        Me.Row.Cells.Add(Me.textBoxCell400)
        Me.Row.Cells.Add(Me.textBoxCell401)
        Me.Row.Cells.Add(Me.textBoxCell402)
        Me.Row.Cells.Add(Me.textBoxCell404)
        Me.Row.Cells.Add(Me.textBoxCell407)
        Me.Row.Cells.Add(Me.textBoxCell413)
        Me.Row.Cells.Add(Me.textBoxCell414)
        Me.Row.Cells.Add(Me.textBoxCell415)
        Me.Row.Cells.Add(Me.textBoxCell416)
        Me.Row.Cells.Add(Me.textBoxCell417)
        Me.Row.Cells.Add(Me.textBoxCell418)
        Me.Row.Cells.Add(Me.textBoxCell424)
        Me.Row.Cells.Add(Me.textBoxCell425)
        Me.Row.Cells.Add(Me.textBoxCell426)
        Me.Row.Cells.Add(Me.textBoxCell427)
        Me.Row.Cells.Add(Me.textBoxCell428)
        Me.Row.Cells.Add(Me.textBoxCell429)
        Me.Row.Cells.Add(Me.textBoxCell435)
        Me.Row.Cells.Add(Me.textBoxCell436)
        Me.Row.Cells.Add(Me.textBoxCell437)
        Me.Row.Cells.Add(Me.textBoxCell438)
        Me.Row.Cells.Add(Me.textBoxCell439)
        Me.Row.Cells.Add(Me.textBoxCell440)
        Me.Row.Cells.Add(Me.textBoxCell446)
        Me.Row.Cells.Add(Me.textBoxCell447)
        Me.Row.Cells.Add(Me.textBoxCell448)
        Me.Row.Cells.Add(Me.textBoxCell449)
        Me.Row.Cells.Add(Me.textBoxCell450)
        Me.Row.Cells.Add(Me.textBoxCell451)
        Me.Row.Cells.Add(Me.textBoxCell457)
        Me.Row.Cells.Add(Me.textBoxCell458)
        Me.Row.Cells.Add(Me.textBoxCell459)
        Me.Row.Cells.Add(Me.textBoxCell460)
        Me.Row.Cells.Add(Me.textBoxCell461)
        Me.Row.Cells.Add(Me.textBoxCell462)
        Me.Row.Cells.Add(Me.textBoxCell468)
        Me.Row.Cells.Add(Me.textBoxCell469)
        Me.Row.Cells.Add(Me.textBoxCell470)
        Me.Row.Cells.Add(Me.textBoxCell471)
        Me.Row.Cells.Add(Me.textBoxCell472)
        Me.Row.Cells.Add(Me.textBoxCell473)
        Me.Row.Cells.Add(Me.textBoxCell331)
        Me.Row.Cells.Add(Me.textBoxCell333)
        Me.Row.Cells.Add(Me.textBoxCell334)
        Me.Row.Cells.Add(Me.textBoxCell330)
        Me.Row.Cells.Add(Me.textBoxCell367)
        Me.Row.Cells.Add(Me.labelCell101)
        Me.Row.Cells.Add(Me.textBoxCell410)
        Me.Row.Cells.Add(Me.textBoxCell411)
        Me.Row.Cells.Add(Me.textBoxCell441)
        Me.Row.Cells.Add(Me.textBoxCell442)
        Me.Row.Cells.Add(Me.textBoxCell443)
        Me.Row.Cells.Add(Me.textBoxCell444)
        Me.Row.Cells.Add(Me.textBoxCell445)
        Me.Row.Cells.Add(Me.textBoxCell455)
        Me.Row.Cells.Add(Me.textBoxCell456)
        Me.Row.Cells.Add(Me.textBoxCell463)
        Me.Row.Cells.Add(Me.textBoxCell467)
        Me.Row.Cells.Add(Me.textBoxCell474)
        Me.Row.Cells.Add(Me.textBoxCell475)
        Me.Row.Cells.Add(Me.textBoxCell479)
        Me.Row.Cells.Add(Me.textBoxCell480)
        Me.Row.Cells.Add(Me.textBoxCell481)
        Me.Row.Cells.Add(Me.textBoxCell485)
        Me.Row.Cells.Add(Me.textBoxCell486)
        Me.Row.Cells.Add(Me.textBoxCell487)
        Me.Row.Cells.Add(Me.textBoxCell556)
        Me.Row.Cells.Add(Me.textBoxCell569)
        Me.Row.Cells.Add(Me.textBoxCell570)
        Me.Row.Cells.Add(Me.textBoxCell571)
        Me.Row.Cells.Add(Me.textBoxCell572)
        Me.Row.Cells.Add(Me.textBoxCell581)
        Me.Row.Cells.Add(Me.textBoxCell582)
        Me.Row.Cells.Add(Me.textBoxCell583)
        Me.Row.Cells.Add(Me.textBoxCell584)
        Me.Row.Cells.Add(Me.textBoxCell585)
        Me.Row.Cells.Add(Me.textBoxCell335)
        Me.Row.Cells.Add(Me.textBoxCell350)
        Me.Row.Cells.Add(Me.labelCell103)
        Me.Row.Cells.Add(Me.checkBoxCell26)
        Me.Row.Cells.Add(Me.labelCell104)
        Me.Row.Cells.Add(Me.checkBoxCell27)
        Me.Row.Cells.Add(Me.labelCell106)
        Me.Row.Cells.Add(Me.checkBoxCell28)
        Me.Row.Cells.Add(Me.maskedTextBoxCell1)
        Me.Row.Cells.Add(Me.maskedTextBoxCell2)
        Me.Row.Cells.Add(Me.checkBoxCell29)
        Me.Row.Cells.Add(Me.checkBoxCell30)
        Me.Row.Cells.Add(Me.labelCell110)
        Me.Row.Cells.Add(Me.labelCell111)
        Me.Row.Cells.Add(Me.labelCell112)
        Me.Row.Cells.Add(Me.labelCell113)
        Me.Row.Cells.Add(Me.labelCell116)
        Me.Row.Cells.Add(Me.textBoxCell353)
        Me.Row.Cells.Add(Me.textBoxCell354)
        Me.Row.Cells.Add(Me.textBoxCell356)
        Me.Row.Cells.Add(Me.textBoxCell363)
        Me.Row.Cells.Add(Me.labelCell121)
        Me.Row.Cells.Add(Me.textBoxCell364)
        Me.Row.Cells.Add(Me.textBoxCell355)
        Me.Row.Cells.Add(Me.textBoxCell365)
        Me.Row.Cells.Add(Me.textBoxCell376)
        Me.Row.Cells.Add(Me.textBoxCell377)
        Me.Row.Cells.Add(Me.textBoxCell366)
        Me.Row.Cells.Add(Me.textBoxCell374)
        Me.Row.Cells.Add(Me.textBoxCell375)
        Me.Row.Cells.Add(Me.textBoxCell378)
        Me.Row.Cells.Add(Me.textBoxCell392)
        Me.Row.Cells.Add(Me.labelCell120)
        Me.Row.Cells.Add(Me.textBoxCell395)
        Me.Row.Cells.Add(Me.textBoxCell396)
        Me.Row.Cells.Add(Me.textBoxCell397)
        Me.Row.Cells.Add(Me.textBoxCell398)
        Me.Row.Cells.Add(Me.textBoxCell408)
        Me.Row.Cells.Add(Me.textBoxCell409)
        Me.Row.Cells.Add(Me.textBoxCell412)
        Me.Row.Cells.Add(Me.labelCell122)
        Me.Row.Cells.Add(Me.checkBoxCell31)
        Me.Row.Cells.Add(Me.checkBoxCell32)
        Me.Row.Cells.Add(Me.labelCell124)
        Me.Row.Cells.Add(Me.labelCell125)
        Me.Row.Cells.Add(Me.labelCell129)
        Me.Row.Cells.Add(Me.textBoxCell419)
        Me.Row.Cells.Add(Me.labelCell130)
        Me.Row.Cells.Add(Me.labelCell131)
        Me.Row.Cells.Add(Me.textBoxCell420)
        Me.Row.Cells.Add(Me.labelCell134)
        Me.Row.Cells.Add(Me.labelCell135)
        Me.Row.Cells.Add(Me.maskedTextBoxCell3)
        Me.Row.Cells.Add(Me.labelCell139)
        Me.Row.Cells.Add(Me.labelCell140)
        Me.Row.Cells.Add(Me.labelCell153)
        Me.Row.Cells.Add(Me.labelCell154)
        Me.Row.Cells.Add(Me.labelCell155)
        Me.Row.Cells.Add(Me.labelCell156)
        Me.Row.Cells.Add(Me.labelCell157)
        Me.Row.Cells.Add(Me.textBoxCell421)
        Me.Row.Cells.Add(Me.labelCell160)
        Me.Row.Cells.Add(Me.labelCell161)
        Me.Row.Cells.Add(Me.labelCell163)
        Me.Row.Cells.Add(Me.labelCell165)
        Me.Row.Cells.Add(Me.textBoxCell430)
        Me.Row.Cells.Add(Me.labelCell175)
        Me.Row.Cells.Add(Me.textBoxCell432)
        Me.Row.Cells.Add(Me.labelCell179)
        Me.Row.Cells.Add(Me.textBoxCell433)
        Me.Row.Cells.Add(Me.labelCell182)
        Me.Row.Cells.Add(Me.textBoxCell434)
        Me.Row.Cells.Add(Me.labelCell186)
        Me.Row.Cells.Add(Me.textBoxCell452)
        Me.Row.Cells.Add(Me.textBoxCell422)
        Me.Row.Cells.Add(Me.textBoxCell423)
        Me.Row.Cells.Add(Me.labelCell190)
        Me.Row.Cells.Add(Me.labelCell191)
        Me.Row.Cells.Add(Me.labelCell192)
        Me.Row.Cells.Add(Me.labelCell193)
        Me.Row.Cells.Add(Me.labelCell142)
        Me.Row.Cells.Add(Me.labelCell143)
        Me.Row.Cells.Add(Me.checkBoxCell25)
        Me.Row.Cells.Add(Me.labelCell166)
        Me.Row.Cells.Add(Me.textBoxCell453)
        Me.Row.Cells.Add(Me.labelCell102)
        Me.Row.Cells.Add(Me.textBoxCell431)
        Me.Row.Cells.Add(Me.textBoxCell332)
        Me.Row.Cells.Add(Me.labelCell144)
        Me.Row.Cells.Add(Me.checkBoxCell33)
        Me.Row.Cells.Add(Me.labelCell151)
        Me.Row.Cells.Add(Me.checkBoxCell34)
        Me.Row.Cells.Add(Me.labelCell152)
        Me.Row.Cells.Add(Me.checkBoxCell35)
        Me.Row.Cells.Add(Me.labelCell158)
        Me.Row.Cells.Add(Me.checkBoxCell36)
        Me.Row.Cells.Add(Me.labelCell162)
        Me.Row.Cells.Add(Me.checkBoxCell37)
        Me.Row.Cells.Add(Me.labelCell119)
        Me.Row.Cells.Add(Me.labelCell128)
        Me.Row.Cells.Add(Me.labelCell138)
        Me.Row.Cells.Add(Me.labelCell164)
        Me.Row.Cells.Add(Me.checkBoxCell38)
        Me.Row.Cells.Add(Me.labelCell167)
        Me.Row.Cells.Add(Me.labelCell168)
        Me.Row.Cells.Add(Me.labelCell169)
        Me.Row.Height = 2600
        Me.columnHeaderSection1.BackColor = System.Drawing.Color.White
        Border12.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Me.columnHeaderSection1.Border = Border12
        Me.columnHeaderSection1.Cells.Add(Me.labelCell2)
        Me.columnHeaderSection1.Cells.Add(Me.labelCell3)
        Me.columnHeaderSection1.Cells.Add(Me.imageCell1)
        Me.columnHeaderSection1.Cells.Add(Me.labelCell6)
        Me.columnHeaderSection1.Cells.Add(Me.labelCell9)
        Me.columnHeaderSection1.Cells.Add(Me.labelCell1)
        Me.columnHeaderSection1.Cells.Add(Me.labelCell4)
        Me.columnHeaderSection1.Height = 78
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.labelCell2.Location = New System.Drawing.Point(24, 0)
        Me.labelCell2.Name = "labelCell2"
        Me.labelCell2.ReadOnly = False
        Me.labelCell2.Size = New System.Drawing.Size(109, 78)
        Border13.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle30.Border = Border13
        CellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell2.Style = CellStyle30
        Me.labelCell2.TabIndex = 3
        Me.labelCell2.Value = "1040"
        Me.labelCell3.Location = New System.Drawing.Point(133, 0)
        Me.labelCell3.Name = "labelCell3"
        Me.labelCell3.ReadOnly = False
        Me.labelCell3.Size = New System.Drawing.Size(337, 39)
        Border14.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle31.Border = Border14
        Me.labelCell3.Style = CellStyle31
        Me.labelCell3.TabIndex = 4
        Me.labelCell3.Value = "Department of the Treasury-Internal Revenue Service"
        Me.imageCell1.Location = New System.Drawing.Point(470, 0)
        Me.imageCell1.Name = "imageCell1"
        Me.imageCell1.ReadOnly = False
        Me.imageCell1.Size = New System.Drawing.Size(129, 78)
        Border15.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border15.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border15.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle32.Border = Border15
        Me.imageCell1.Style = CellStyle32
        Me.imageCell1.TabIndex = 5
        Me.imageCell1.Value = CType(resources.GetObject("imageCell1.Value"), Object)
        Me.labelCell6.Location = New System.Drawing.Point(133, 39)
        Me.labelCell6.Name = "labelCell6"
        Me.labelCell6.ReadOnly = False
        Me.labelCell6.Size = New System.Drawing.Size(337, 39)
        Border16.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle33.Border = Border16
        CellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.labelCell6.Style = CellStyle33
        Me.labelCell6.TabIndex = 7
        Me.labelCell6.Value = "U.S.Individual Income Tax Return"
        Me.labelCell9.Location = New System.Drawing.Point(0, 0)
        Me.labelCell9.Name = "labelCell9"
        Me.labelCell9.ReadOnly = False
        Me.labelCell9.Size = New System.Drawing.Size(24, 78)
        Border17.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border17.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border17.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle34.Border = Border17
        CellStyle34.TextAngle = 90.0!
        CellStyle34.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell9.Style = CellStyle34
        Me.labelCell9.TabIndex = 10
        Me.labelCell9.Value = "Form"
        Me.labelCell1.Location = New System.Drawing.Point(599, 0)
        Me.labelCell1.Name = "labelCell1"
        Me.labelCell1.ReadOnly = False
        Me.labelCell1.Size = New System.Drawing.Size(337, 39)
        Border18.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border18.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border18.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle35.Border = Border18
        Me.labelCell1.Style = CellStyle35
        Me.labelCell1.TabIndex = 13
        Me.labelCell4.Location = New System.Drawing.Point(599, 39)
        Me.labelCell4.Name = "labelCell4"
        Me.labelCell4.ReadOnly = False
        Me.labelCell4.Size = New System.Drawing.Size(337, 39)
        Border19.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border19.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        Border19.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black)
        CellStyle36.Border = Border19
        Me.labelCell4.Style = CellStyle36
        Me.labelCell4.TabIndex = 14
        Me.labelCell4.Value = "       (99)        IRS Use-Only-Do not write or staple in this space."
        Me.labelCell5.Location = New System.Drawing.Point(0, 0)
        Me.labelCell5.Name = "labelCell5"
        Me.labelCell5.ReadOnly = False
        Me.labelCell5.Selectable = False
        Me.labelCell5.Size = New System.Drawing.Size(95, 81)
        CellStyle37.Border = Border20
        CellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        CellStyle37.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle37.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell5.Style = CellStyle37
        Me.labelCell5.TabIndex = 0
        Me.labelCell5.Value = "Name, Address, and SSN"
        Me.labelCell7.Location = New System.Drawing.Point(95, 0)
        Me.labelCell7.Name = "labelCell7"
        Me.labelCell7.ReadOnly = False
        Me.labelCell7.Selectable = False
        Me.labelCell7.Size = New System.Drawing.Size(34, 183)
        RoundedBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        RoundedBorder1.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        RoundedBorder1.BottomLeftCornerRadius = 0.5!
        RoundedBorder1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        RoundedBorder1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        RoundedBorder1.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        RoundedBorder1.TopLeftCornerRadius = 0.5!
        CellStyle38.Border = RoundedBorder1
        CellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        CellStyle38.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle38.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        CellStyle38.TextAngle = 0.0!
        CellStyle38.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.labelCell7.Style = CellStyle38
        Me.labelCell7.TabIndex = 1
        Me.labelCell7.Value = "PRINT CLEARLY"
        Me.labelCell8.Location = New System.Drawing.Point(129, 0)
        Me.labelCell8.Name = "labelCell8"
        Me.labelCell8.ReadOnly = False
        Me.labelCell8.Selectable = False
        Me.labelCell8.Size = New System.Drawing.Size(297, 20)
        RoundedBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        RoundedBorder2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle39.Border = RoundedBorder2
        Me.labelCell8.Style = CellStyle39
        Me.labelCell8.TabIndex = 2
        Me.labelCell8.Value = "For the year Jan. 1-Dec.31,2010, or other tax year beginning"
        Me.labelCell10.Location = New System.Drawing.Point(129, 20)
        Me.labelCell10.Name = "labelCell10"
        Me.labelCell10.ReadOnly = False
        Me.labelCell10.Selectable = False
        Me.labelCell10.Size = New System.Drawing.Size(297, 20)
        RoundedBorder3.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle40.Border = RoundedBorder3
        Me.labelCell10.Style = CellStyle40
        Me.labelCell10.TabIndex = 5
        Me.labelCell10.Value = "Your first name and iitial"
        Me.textBoxCell1.Location = New System.Drawing.Point(129, 40)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(297, 21)
        RoundedBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        RoundedBorder4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle41.Border = RoundedBorder4
        Me.textBoxCell1.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle41})
        Me.textBoxCell1.TabIndex = 8
        Me.labelCell13.Location = New System.Drawing.Point(129, 61)
        Me.labelCell13.Name = "labelCell13"
        Me.labelCell13.ReadOnly = False
        Me.labelCell13.Selectable = False
        Me.labelCell13.Size = New System.Drawing.Size(297, 20)
        RoundedBorder5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle42.Border = RoundedBorder5
        Me.labelCell13.Style = CellStyle42
        Me.labelCell13.TabIndex = 11
        Me.labelCell13.Value = "If a joint return, spouse's first name and initial"
        Me.labelCell14.Location = New System.Drawing.Point(0, 81)
        Me.labelCell14.Name = "labelCell14"
        Me.labelCell14.ReadOnly = False
        Me.labelCell14.Selectable = False
        Me.labelCell14.Size = New System.Drawing.Size(95, 41)
        CellStyle43.Border = Border21
        CellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        CellStyle43.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell14.Style = CellStyle43
        Me.labelCell14.TabIndex = 12
        Me.labelCell14.Value = "See Separate instructions."
        Me.textBoxCell2.Location = New System.Drawing.Point(129, 81)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(297, 20)
        RoundedBorder6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        RoundedBorder6.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle44.Border = RoundedBorder6
        Me.textBoxCell2.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle44})
        Me.textBoxCell2.TabIndex = 14
        Me.labelCell17.Location = New System.Drawing.Point(129, 101)
        Me.labelCell17.Name = "labelCell17"
        Me.labelCell17.ReadOnly = False
        Me.labelCell17.Selectable = False
        Me.labelCell17.Size = New System.Drawing.Size(486, 21)
        RoundedBorder7.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle45.Border = RoundedBorder7
        Me.labelCell17.Style = CellStyle45
        Me.labelCell17.TabIndex = 17
        Me.labelCell17.Value = "Home address(number and street). If you have a P.O. box, see instructions."
        Me.labelCell18.Location = New System.Drawing.Point(0, 122)
        Me.labelCell18.Name = "labelCell18"
        Me.labelCell18.ReadOnly = False
        Me.labelCell18.Selectable = False
        Me.labelCell18.Size = New System.Drawing.Size(95, 20)
        CellStyle46.Border = Border22
        Me.labelCell18.Style = CellStyle46
        Me.labelCell18.TabIndex = 18
        Me.textBoxCell4.Location = New System.Drawing.Point(129, 122)
    End Sub
End Class
