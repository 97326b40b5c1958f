Imports GrapeCity.Win.MultiRow

Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tax1040Template))
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border37 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border38 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border39 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle53 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border40 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle54 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border41 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle55 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border42 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle56 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border43 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle57 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border44 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle58 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border45 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border

        '
        'imageCell9
        '
        Me.imageCell9.Location = New System.Drawing.Point(779, 341)
        Me.imageCell9.Name = "imageCell9"
        Me.imageCell9.ReadOnly = False
        Me.imageCell9.Selectable = False
        Me.imageCell9.Size = New System.Drawing.Size(12, 15)
        CellStyle14.Border = Border1
        Me.imageCell9.Style = CellStyle14
        Me.imageCell9.TabIndex = 303
        Me.imageCell9.Value = resources.GetObject("imageCell9.Value")
        '
        'labelCell78
        '
        Me.labelCell78.Location = New System.Drawing.Point(779, 438)
        Me.labelCell78.Name = "labelCell78"
        Me.labelCell78.ReadOnly = False
        Me.labelCell78.Selectable = False
        Me.labelCell78.Size = New System.Drawing.Size(106, 29)
        CellStyle15.Border = Border2
        CellStyle15.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.labelCell78.Style = CellStyle15
        Me.labelCell78.TabIndex = 304
        Me.labelCell78.Value = "Dependents on 6c not entered above"
        '
        'labelCell79
        '
        Me.labelCell79.Location = New System.Drawing.Point(779, 467)
        Me.labelCell79.Name = "labelCell79"
        Me.labelCell79.ReadOnly = False
        Me.labelCell79.Selectable = False
        Me.labelCell79.Size = New System.Drawing.Size(106, 18)
        CellStyle16.Border = Border3
        Me.labelCell79.Style = CellStyle16
        Me.labelCell79.TabIndex = 305
        Me.labelCell79.Value = "Add numbers on "
        '
        'labelCell74
        '
        Me.labelCell74.Location = New System.Drawing.Point(791, 356)
        Me.labelCell74.Name = "labelCell74"
        Me.labelCell74.ReadOnly = False
        Me.labelCell74.Selectable = False
        Me.labelCell74.Size = New System.Drawing.Size(94, 82)
        CellStyle17.Border = Border4
        CellStyle17.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        CellStyle17.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle17.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.labelCell74.Style = CellStyle17
        Me.labelCell74.TabIndex = 306
        Me.labelCell74.Value = "did not live with you due to divorce or separation  (see instructions)"
        '
        'imageCell10
        '
        Me.imageCell10.Location = New System.Drawing.Point(779, 356)
        Me.imageCell10.Name = "imageCell10"
        Me.imageCell10.ReadOnly = False
        Me.imageCell10.Selectable = False
        Me.imageCell10.Size = New System.Drawing.Size(12, 15)
        CellStyle18.Border = Border5
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.imageCell10.Style = CellStyle18
        Me.imageCell10.TabIndex = 308
        Me.imageCell10.Value = resources.GetObject("imageCell10.Value")
        '
        'textBoxCell38
        '
        Me.textBoxCell38.Location = New System.Drawing.Point(885, 356)
        Me.textBoxCell38.Name = "textBoxCell38"
        Me.textBoxCell38.Size = New System.Drawing.Size(48, 82)
        Border6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle19.Border = Border6
        Me.textBoxCell38.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle19})
        Me.textBoxCell38.TabIndex = 309
        '
        'labelCell56
        '
        Me.labelCell56.Location = New System.Drawing.Point(779, 485)
        Me.labelCell56.Name = "labelCell56"
        Me.labelCell56.ReadOnly = False
        Me.labelCell56.Selectable = False
        Me.labelCell56.Size = New System.Drawing.Size(67, 17)
        CellStyle20.Border = Border7
        Me.labelCell56.Style = CellStyle20
        Me.labelCell56.TabIndex = 310
        Me.labelCell56.Value = "lines above"
        '
        'imageCell12
        '
        Me.imageCell12.Location = New System.Drawing.Point(846, 485)
        Me.imageCell12.Name = "imageCell12"
        Me.imageCell12.ReadOnly = False
        Me.imageCell12.Selectable = False
        Me.imageCell12.Size = New System.Drawing.Size(21, 17)
        CellStyle21.Border = Border8
        Me.imageCell12.Style = CellStyle21
        Me.imageCell12.TabIndex = 312
        Me.imageCell12.Value = resources.GetObject("imageCell12.Value")
        '
        'imageCell11
        '
        Me.imageCell11.Location = New System.Drawing.Point(779, 371)
        Me.imageCell11.Name = "imageCell11"
        Me.imageCell11.ReadOnly = False
        Me.imageCell11.Selectable = False
        Me.imageCell11.Size = New System.Drawing.Size(12, 67)
        CellStyle22.Border = Border9
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.imageCell11.Style = CellStyle22
        Me.imageCell11.TabIndex = 316
        '
        'labelCell86
        '
        Me.labelCell86.Location = New System.Drawing.Point(867, 485)
        Me.labelCell86.Name = "labelCell86"
        Me.labelCell86.ReadOnly = False
        Me.labelCell86.Selectable = False
        Me.labelCell86.Size = New System.Drawing.Size(18, 17)
        CellStyle23.Border = Border10
        Me.labelCell86.Style = CellStyle23
        Me.labelCell86.TabIndex = 324
        '
        'textBoxCell39
        '
        Me.textBoxCell39.Location = New System.Drawing.Point(-1, 510)
        Me.textBoxCell39.Name = "textBoxCell39"
        Me.textBoxCell39.ReadOnly = True
        Me.textBoxCell39.Selectable = False
        Me.textBoxCell39.Size = New System.Drawing.Size(125, 42)
        Border11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle24.Border = Border11
        CellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell39.Style = CellStyle24
        Me.textBoxCell39.TabIndex = 325
        Me.textBoxCell39.Value = "Income"
        '
        'textBoxCell41
        '
        Me.textBoxCell41.Location = New System.Drawing.Point(124, 510)
        Me.textBoxCell41.Name = "textBoxCell41"
        Me.textBoxCell41.ReadOnly = True
        Me.textBoxCell41.Selectable = False
        Me.textBoxCell41.Size = New System.Drawing.Size(18, 21)
        Border12.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle25.Border = Border12
        CellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell41.Style = CellStyle25
        Me.textBoxCell41.TabIndex = 326
        Me.textBoxCell41.Value = "7"
        '
        'textBoxCell44
        '
        Me.textBoxCell44.Location = New System.Drawing.Point(156, 510)
        Me.textBoxCell44.Name = "textBoxCell44"
        Me.textBoxCell44.ReadOnly = True
        Me.textBoxCell44.Selectable = False
        Me.textBoxCell44.Size = New System.Drawing.Size(393, 21)
        Border13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle26.Border = Border13
        Me.textBoxCell44.Style = CellStyle26
        Me.textBoxCell44.TabIndex = 327
        Me.textBoxCell44.Value = "Wages,salaries,tips,etc. Attach Form(s)W-2  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  ."
        '
        'textBoxCell46
        '
        Me.textBoxCell46.Location = New System.Drawing.Point(124, 531)
        Me.textBoxCell46.Name = "textBoxCell46"
        Me.textBoxCell46.ReadOnly = True
        Me.textBoxCell46.Selectable = False
        Me.textBoxCell46.Size = New System.Drawing.Size(18, 21)
        CellStyle27.Border = Border14
        CellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell46.Style = CellStyle27
        Me.textBoxCell46.TabIndex = 329
        Me.textBoxCell46.Value = "8"
        '
        'textBoxCell48
        '
        Me.textBoxCell48.Location = New System.Drawing.Point(156, 531)
        Me.textBoxCell48.Name = "textBoxCell48"
        Me.textBoxCell48.ReadOnly = True
        Me.textBoxCell48.Selectable = False
        Me.textBoxCell48.Size = New System.Drawing.Size(51, 21)
        CellStyle28.Border = Border15
        CellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell48.Style = CellStyle28
        Me.textBoxCell48.TabIndex = 330
        Me.textBoxCell48.Value = "Taxable"
        '
        'textBoxCell49
        '
        Me.textBoxCell49.Location = New System.Drawing.Point(-1, 552)
        Me.textBoxCell49.Name = "textBoxCell49"
        Me.textBoxCell49.ReadOnly = True
        Me.textBoxCell49.Selectable = False
        Me.textBoxCell49.Size = New System.Drawing.Size(125, 126)
        CellStyle29.Border = Border16
        CellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        CellStyle29.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.textBoxCell49.Style = CellStyle29
        Me.textBoxCell49.TabIndex = 331
        Me.textBoxCell49.Value = "Attach Form(s) W-2 here. Also attach Forms W-2G and 1099-R if tax was withheld."
        '
        'textBoxCell50
        '
        Me.textBoxCell50.Location = New System.Drawing.Point(124, 552)
        Me.textBoxCell50.Name = "textBoxCell50"
        Me.textBoxCell50.ReadOnly = True
        Me.textBoxCell50.Selectable = False
        Me.textBoxCell50.Size = New System.Drawing.Size(18, 21)
        CellStyle30.Border = Border17
        CellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell50.Style = CellStyle30
        Me.textBoxCell50.TabIndex = 332
        '
        'textBoxCell51
        '
        Me.textBoxCell51.Location = New System.Drawing.Point(156, 552)
        Me.textBoxCell51.Name = "textBoxCell51"
        Me.textBoxCell51.ReadOnly = True
        Me.textBoxCell51.Selectable = False
        Me.textBoxCell51.Size = New System.Drawing.Size(69, 21)
        CellStyle31.Border = Border18
        CellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell51.Style = CellStyle31
        Me.textBoxCell51.TabIndex = 333
        Me.textBoxCell51.Value = "Tax-exempt"
        '
        'textBoxCell53
        '
        Me.textBoxCell53.Location = New System.Drawing.Point(124, 573)
        Me.textBoxCell53.Name = "textBoxCell53"
        Me.textBoxCell53.ReadOnly = True
        Me.textBoxCell53.Selectable = False
        Me.textBoxCell53.Size = New System.Drawing.Size(18, 21)
        CellStyle32.Border = Border19
        CellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell53.Style = CellStyle32
        Me.textBoxCell53.TabIndex = 335
        Me.textBoxCell53.Value = "9"
        '
        'textBoxCell54
        '
        Me.textBoxCell54.Location = New System.Drawing.Point(156, 573)
        Me.textBoxCell54.Name = "textBoxCell54"
        Me.textBoxCell54.ReadOnly = True
        Me.textBoxCell54.Selectable = False
        Me.textBoxCell54.Size = New System.Drawing.Size(475, 21)
        CellStyle33.Border = Border20
        Me.textBoxCell54.Style = CellStyle33
        Me.textBoxCell54.TabIndex = 336
        Me.textBoxCell54.Value = "Oridinary dividends Attach Schedule B if required  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ."
        '
        'textBoxCell56
        '
        Me.textBoxCell56.Location = New System.Drawing.Point(124, 594)
        Me.textBoxCell56.Name = "textBoxCell56"
        Me.textBoxCell56.ReadOnly = True
        Me.textBoxCell56.Selectable = False
        Me.textBoxCell56.Size = New System.Drawing.Size(18, 21)
        CellStyle34.Border = Border21
        CellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell56.Style = CellStyle34
        Me.textBoxCell56.TabIndex = 338
        '
        'textBoxCell57
        '
        Me.textBoxCell57.Location = New System.Drawing.Point(156, 594)
        Me.textBoxCell57.Name = "textBoxCell57"
        Me.textBoxCell57.ReadOnly = True
        Me.textBoxCell57.Selectable = False
        Me.textBoxCell57.Size = New System.Drawing.Size(354, 21)
        CellStyle35.Border = Border22
        Me.textBoxCell57.Style = CellStyle35
        Me.textBoxCell57.TabIndex = 339
        Me.textBoxCell57.Value = "Qualified dividends .  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ."
        '
        'textBoxCell59
        '
        Me.textBoxCell59.Location = New System.Drawing.Point(124, 615)
        Me.textBoxCell59.Name = "textBoxCell59"
        Me.textBoxCell59.ReadOnly = True
        Me.textBoxCell59.Selectable = False
        Me.textBoxCell59.Size = New System.Drawing.Size(18, 21)
        CellStyle36.Border = Border23
        CellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell59.Style = CellStyle36
        Me.textBoxCell59.TabIndex = 341
        Me.textBoxCell59.Value = "10"
        '
        'textBoxCell60
        '
        Me.textBoxCell60.Location = New System.Drawing.Point(156, 615)
        Me.textBoxCell60.Name = "textBoxCell60"
        Me.textBoxCell60.ReadOnly = True
        Me.textBoxCell60.Selectable = False
        Me.textBoxCell60.Size = New System.Drawing.Size(541, 21)
        CellStyle37.Border = Border24
        Me.textBoxCell60.Style = CellStyle37
        Me.textBoxCell60.TabIndex = 342
        Me.textBoxCell60.Value = "Taxable refunds,credits,or offsets of state and local income taxes  .  .  .  .  .  .  .  ."
        '
        'textBoxCell62
        '
        Me.textBoxCell62.Location = New System.Drawing.Point(124, 636)
        Me.textBoxCell62.Name = "textBoxCell62"
        Me.textBoxCell62.ReadOnly = True
        Me.textBoxCell62.Selectable = False
        Me.textBoxCell62.Size = New System.Drawing.Size(18, 21)
        CellStyle38.Border = Border25
        CellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell62.Style = CellStyle38
        Me.textBoxCell62.TabIndex = 344
        Me.textBoxCell62.Value = "11"
        '
        'textBoxCell63
        '
        Me.textBoxCell63.Location = New System.Drawing.Point(156, 636)
        Me.textBoxCell63.Name = "textBoxCell63"
        Me.textBoxCell63.ReadOnly = True
        Me.textBoxCell63.Selectable = False
        Me.textBoxCell63.Size = New System.Drawing.Size(541, 21)
        CellStyle39.Border = Border26
        Me.textBoxCell63.Style = CellStyle39
        Me.textBoxCell63.TabIndex = 345
        Me.textBoxCell63.Value = "Alimony received  .  .  .  .  .  .  .  .  .  .  .  .  "
        '
        'textBoxCell65
        '
        Me.textBoxCell65.Location = New System.Drawing.Point(124, 657)
        Me.textBoxCell65.Name = "textBoxCell65"
        Me.textBoxCell65.ReadOnly = True
        Me.textBoxCell65.Selectable = False
        Me.textBoxCell65.Size = New System.Drawing.Size(18, 21)
        CellStyle40.Border = Border27
        CellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell65.Style = CellStyle40
        Me.textBoxCell65.TabIndex = 347
        Me.textBoxCell65.Value = "12"
        '
        'textBoxCell66
        '
        Me.textBoxCell66.Location = New System.Drawing.Point(156, 657)
        Me.textBoxCell66.Name = "textBoxCell66"
        Me.textBoxCell66.ReadOnly = True
        Me.textBoxCell66.Selectable = False
        Me.textBoxCell66.Size = New System.Drawing.Size(541, 21)
        CellStyle41.Border = Border28
        Me.textBoxCell66.Style = CellStyle41
        Me.textBoxCell66.TabIndex = 348
        Me.textBoxCell66.Value = "Business income or (loss). Attach Schedule C or C-EZ  .  .  .  .  .  .  .  .  .  "
        '
        'textBoxCell67
        '
        Me.textBoxCell67.Location = New System.Drawing.Point(-1, 678)
        Me.textBoxCell67.Name = "textBoxCell67"
        Me.textBoxCell67.ReadOnly = True
        Me.textBoxCell67.Selectable = False
        Me.textBoxCell67.Size = New System.Drawing.Size(125, 21)
        CellStyle42.Border = Border29
        Me.textBoxCell67.Style = CellStyle42
        Me.textBoxCell67.TabIndex = 349
        '
        'textBoxCell68
        '
        Me.textBoxCell68.Location = New System.Drawing.Point(124, 678)
        Me.textBoxCell68.Name = "textBoxCell68"
        Me.textBoxCell68.ReadOnly = True
        Me.textBoxCell68.Selectable = False
        Me.textBoxCell68.Size = New System.Drawing.Size(18, 21)
        CellStyle43.Border = Border30
        CellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle43.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell68.Style = CellStyle43
        Me.textBoxCell68.TabIndex = 350
        Me.textBoxCell68.Value = "13"
        '
        'textBoxCell69
        '
        Me.textBoxCell69.Location = New System.Drawing.Point(156, 678)
        Me.textBoxCell69.Name = "textBoxCell69"
        Me.textBoxCell69.ReadOnly = True
        Me.textBoxCell69.Selectable = False
        Me.textBoxCell69.Size = New System.Drawing.Size(380, 21)
        CellStyle44.Border = Border31
        Me.textBoxCell69.Style = CellStyle44
        Me.textBoxCell69.TabIndex = 351
        Me.textBoxCell69.Value = "Capital gain or (loss). Attach Schedule D if required. If not required , check here"
        '
        'textBoxCell70
        '
        Me.textBoxCell70.Location = New System.Drawing.Point(-1, 699)
        Me.textBoxCell70.Name = "textBoxCell70"
        Me.textBoxCell70.ReadOnly = True
        Me.textBoxCell70.Selectable = False
        Me.textBoxCell70.Size = New System.Drawing.Size(125, 63)
        CellStyle45.Border = Border32
        CellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        CellStyle45.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.textBoxCell70.Style = CellStyle45
        Me.textBoxCell70.TabIndex = 352
        Me.textBoxCell70.Value = "If you did not get a W-2, see page 20."
        '
        'textBoxCell71
        '
        Me.textBoxCell71.Location = New System.Drawing.Point(124, 699)
        Me.textBoxCell71.Name = "textBoxCell71"
        Me.textBoxCell71.ReadOnly = True
        Me.textBoxCell71.Selectable = False
        Me.textBoxCell71.Size = New System.Drawing.Size(18, 21)
        CellStyle46.Border = Border33
        CellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell71.Style = CellStyle46
        Me.textBoxCell71.TabIndex = 353
        Me.textBoxCell71.Value = "14"
        '
        'textBoxCell72
        '
        Me.textBoxCell72.Location = New System.Drawing.Point(156, 699)
        Me.textBoxCell72.Name = "textBoxCell72"
        Me.textBoxCell72.ReadOnly = True
        Me.textBoxCell72.Selectable = False
        Me.textBoxCell72.Size = New System.Drawing.Size(541, 21)
        CellStyle47.Border = Border34
        Me.textBoxCell72.Style = CellStyle47
        Me.textBoxCell72.TabIndex = 354
        Me.textBoxCell72.Value = "Other gains or (losses). Attach Form 4797  .  .  .  .  ."
        '
        'textBoxCell74
        '
        Me.textBoxCell74.Location = New System.Drawing.Point(124, 720)
        Me.textBoxCell74.Name = "textBoxCell74"
        Me.textBoxCell74.ReadOnly = True
        Me.textBoxCell74.Selectable = False
        Me.textBoxCell74.Size = New System.Drawing.Size(18, 21)
        CellStyle48.Border = Border35
        CellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle48.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell74.Style = CellStyle48
        Me.textBoxCell74.TabIndex = 356
        Me.textBoxCell74.Value = "15"
        '
        'textBoxCell75
        '
        Me.textBoxCell75.Location = New System.Drawing.Point(156, 720)
        Me.textBoxCell75.Name = "textBoxCell75"
        Me.textBoxCell75.ReadOnly = True
        Me.textBoxCell75.Selectable = False
        Me.textBoxCell75.Size = New System.Drawing.Size(117, 21)
        CellStyle49.Border = Border36
        Me.textBoxCell75.Style = CellStyle49
        Me.textBoxCell75.TabIndex = 357
        Me.textBoxCell75.Value = "IRA distributions."
        '
        'textBoxCell77
        '
        Me.textBoxCell77.Location = New System.Drawing.Point(124, 741)
        Me.textBoxCell77.Name = "textBoxCell77"
        Me.textBoxCell77.ReadOnly = True
        Me.textBoxCell77.Selectable = False
        Me.textBoxCell77.Size = New System.Drawing.Size(18, 21)
        CellStyle50.Border = Border37
        CellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle50.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell77.Style = CellStyle50
        Me.textBoxCell77.TabIndex = 359
        Me.textBoxCell77.Value = "16"
        '
        'textBoxCell78
        '
        Me.textBoxCell78.Location = New System.Drawing.Point(156, 741)
        Me.textBoxCell78.Name = "textBoxCell78"
        Me.textBoxCell78.ReadOnly = True
        Me.textBoxCell78.Selectable = False
        Me.textBoxCell78.Size = New System.Drawing.Size(117, 21)
        CellStyle51.Border = Border38
        Me.textBoxCell78.Style = CellStyle51
        Me.textBoxCell78.TabIndex = 360
        Me.textBoxCell78.Value = "Pensions and annuities"
        '
        'textBoxCell79
        '
        Me.textBoxCell79.Location = New System.Drawing.Point(-1, 762)
        Me.textBoxCell79.Name = "textBoxCell79"
        Me.textBoxCell79.ReadOnly = True
        Me.textBoxCell79.Selectable = False
        Me.textBoxCell79.Size = New System.Drawing.Size(125, 21)
        CellStyle52.Border = Border39
        Me.textBoxCell79.Style = CellStyle52
        Me.textBoxCell79.TabIndex = 361
        '
        'textBoxCell80
        '
        Me.textBoxCell80.Location = New System.Drawing.Point(124, 762)
        Me.textBoxCell80.Name = "textBoxCell80"
        Me.textBoxCell80.ReadOnly = True
        Me.textBoxCell80.Selectable = False
        Me.textBoxCell80.Size = New System.Drawing.Size(18, 21)
        CellStyle53.Border = Border40
        CellStyle53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell80.Style = CellStyle53
        Me.textBoxCell80.TabIndex = 362
        Me.textBoxCell80.Value = "17"
        '
        'textBoxCell81
        '
        Me.textBoxCell81.Location = New System.Drawing.Point(156, 762)
        Me.textBoxCell81.Name = "textBoxCell81"
        Me.textBoxCell81.ReadOnly = True
        Me.textBoxCell81.Selectable = False
        Me.textBoxCell81.Size = New System.Drawing.Size(541, 21)
        CellStyle54.Border = Border41
        Me.textBoxCell81.Style = CellStyle54
        Me.textBoxCell81.TabIndex = 363
        Me.textBoxCell81.Value = "Rental real estate, royalties, partnerships, Scorporations, trusts, etc. Attach Schedule E"
        '
        'textBoxCell82
        '
        Me.textBoxCell82.Location = New System.Drawing.Point(-1, 783)
        Me.textBoxCell82.Name = "textBoxCell82"
        Me.textBoxCell82.ReadOnly = True
        Me.textBoxCell82.Selectable = False
        Me.textBoxCell82.Size = New System.Drawing.Size(125, 84)
        CellStyle55.Border = Border42
        CellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        CellStyle55.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle55.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomLeft
        Me.textBoxCell82.Style = CellStyle55
        Me.textBoxCell82.TabIndex = 364
        Me.textBoxCell82.Value = "Enclose, but do not attach, any payment. Also, please use "
        '
        'textBoxCell83
        '
        Me.textBoxCell83.Location = New System.Drawing.Point(124, 783)
        Me.textBoxCell83.Name = "textBoxCell83"
        Me.textBoxCell83.ReadOnly = True
        Me.textBoxCell83.Selectable = False
        Me.textBoxCell83.Size = New System.Drawing.Size(18, 21)
        CellStyle56.Border = Border43
        CellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell83.Style = CellStyle56
        Me.textBoxCell83.TabIndex = 365
        Me.textBoxCell83.Value = "18"
        '
        'textBoxCell84
        '
        Me.textBoxCell84.Location = New System.Drawing.Point(156, 783)
        Me.textBoxCell84.Name = "textBoxCell84"
        Me.textBoxCell84.ReadOnly = True
        Me.textBoxCell84.Selectable = False
        Me.textBoxCell84.Size = New System.Drawing.Size(541, 21)
        CellStyle57.Border = Border44
        Me.textBoxCell84.Style = CellStyle57
        Me.textBoxCell84.TabIndex = 366
        Me.textBoxCell84.Value = "Farm income or (loss). Attach Schedule F  .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  .   .  .  . "
        '
        'textBoxCell86
        '
        Me.textBoxCell86.Location = New System.Drawing.Point(124, 804)
        Me.textBoxCell86.Name = "textBoxCell86"
        Me.textBoxCell86.ReadOnly = True
        Me.textBoxCell86.Selectable = False
        Me.textBoxCell86.Size = New System.Drawing.Size(18, 21)
        CellStyle58.Border = Border45
        CellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell86.Style = CellStyle58
        Me.textBoxCell86.TabIndex = 368
        Me.textBoxCell86.Value = "19"
        '
        'textBoxCell87
        '
        Me.textBoxCell87.Location = New System.Drawing.Point(156, 804)
        Me.textBoxCell87.Name = "textBoxCell87"
        Me.textBoxCell87.ReadOnly = True
    End Sub

End Class
