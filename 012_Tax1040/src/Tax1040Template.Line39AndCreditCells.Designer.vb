Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim CellStyle2387 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2387 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2388 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2388 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2389 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2389 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2390 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2390 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2391 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2391 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2392 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2392 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2393 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2393 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2394 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2394 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2395 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2395 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2396 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2396 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2397 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2397 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2398 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2398 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2399 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2399 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2400 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2400 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2401 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2401 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2402 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2402 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2403 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2404 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2405 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2403 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2406 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2404 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2407 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2405 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2408 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2406 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2409 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2407 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2410 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2408 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2411 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2409 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2412 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2410 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2413 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2411 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2414 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2412 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2415 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2413 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2416 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2414 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2417 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2415 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2418 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2416 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2419 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2417 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2420 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2418 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2421 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2419 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2422 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2420 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2423 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2421 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2424 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2422 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2425 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        '
        'textBoxCell257
        '
        Me.textBoxCell257.Size = New System.Drawing.Size(82, 20)
        Border2387.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2387.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2387.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2387.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2387.Border = Border2387
        Me.textBoxCell257.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2387})
        Me.textBoxCell257.TabIndex = 1347
        '
        'textBoxCell258
        '
        Me.textBoxCell258.Location = New System.Drawing.Point(551, 1552)
        Me.textBoxCell258.Name = "textBoxCell258"
        Me.textBoxCell258.Size = New System.Drawing.Size(82, 21)
        Border2388.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2388.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2388.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2388.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2388.Border = Border2388
        Me.textBoxCell258.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2388})
        Me.textBoxCell258.TabIndex = 1348
        '
        'textBoxCell259
        '
        Me.textBoxCell259.Location = New System.Drawing.Point(551, 1573)
        Me.textBoxCell259.Name = "textBoxCell259"
        Me.textBoxCell259.Size = New System.Drawing.Size(82, 21)
        Border2389.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2389.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2389.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2389.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2389.Border = Border2389
        Me.textBoxCell259.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2389})
        Me.textBoxCell259.TabIndex = 1349
        '
        'textBoxCell265
        '
        Me.textBoxCell265.Location = New System.Drawing.Point(551, 1594)
        Me.textBoxCell265.Name = "textBoxCell265"
        Me.textBoxCell265.Size = New System.Drawing.Size(82, 20)
        Border2390.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2390.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2390.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2390.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2390.Border = Border2390
        Me.textBoxCell265.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2390})
        Me.textBoxCell265.TabIndex = 1350
        '
        'textBoxCell267
        '
        Me.textBoxCell267.Location = New System.Drawing.Point(551, 1614)
        Me.textBoxCell267.Name = "textBoxCell267"
        Me.textBoxCell267.Size = New System.Drawing.Size(82, 21)
        Border2391.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2391.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2391.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2391.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2391.Border = Border2391
        Me.textBoxCell267.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2391})
        Me.textBoxCell267.TabIndex = 1351
        '
        'labelCell81
        '
        Me.labelCell81.Location = New System.Drawing.Point(615, 1305)
        Me.labelCell81.Name = "labelCell81"
        Me.labelCell81.ReadOnly = False
        Me.labelCell81.Selectable = False
        Me.labelCell81.Size = New System.Drawing.Size(10, 20)
        CellStyle2392.Border = Border2392
        CellStyle2392.Font = New System.Drawing.Font("Webdings", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        CellStyle2392.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell81.Style = CellStyle2392
        Me.labelCell81.TabIndex = 1378
        Me.labelCell81.Value = ""
        '
        'labelCell84
        '
        Me.labelCell84.Location = New System.Drawing.Point(625, 1305)
        Me.labelCell84.Name = "labelCell84"
        Me.labelCell84.ReadOnly = False
        Me.labelCell84.Selectable = False
        Me.labelCell84.Size = New System.Drawing.Size(21, 20)
        CellStyle2393.Border = Border2393
        Me.labelCell84.Style = CellStyle2393
        Me.labelCell84.TabIndex = 1419
        Me.labelCell84.Value = "39a"
        '
        'textBoxCell780
        '
        Me.textBoxCell780.Location = New System.Drawing.Point(625, 1325)
        Me.textBoxCell780.Name = "textBoxCell780"
        Me.textBoxCell780.Selectable = False
        Me.textBoxCell780.Size = New System.Drawing.Size(21, 21)
        CellStyle2394.Border = Border2394
        CellStyle2394.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.textBoxCell780.Style = CellStyle2394
        Me.textBoxCell780.TabIndex = 1420
        Me.textBoxCell780.Value = ""
        '
        'textBoxCell268
        '
        Me.textBoxCell268.Location = New System.Drawing.Point(633, 1490)
        Me.textBoxCell268.Name = "textBoxCell268"
        Me.textBoxCell268.Size = New System.Drawing.Size(64, 21)
        Border2395.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2395.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2395.Border = Border2395
        Me.textBoxCell268.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2395})
        Me.textBoxCell268.TabIndex = 1427
        '
        'textBoxCell270
        '
        Me.textBoxCell270.Location = New System.Drawing.Point(633, 1511)
        Me.textBoxCell270.Name = "textBoxCell270"
        Me.textBoxCell270.Size = New System.Drawing.Size(64, 21)
        Border2396.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2396.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2396.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2396.Border = Border2396
        Me.textBoxCell270.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2396})
        Me.textBoxCell270.TabIndex = 1428
        '
        'textBoxCell272
        '
        Me.textBoxCell272.Location = New System.Drawing.Point(633, 1532)
        Me.textBoxCell272.Name = "textBoxCell272"
        Me.textBoxCell272.Size = New System.Drawing.Size(64, 20)
        Border2397.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2397.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2397.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2397.Border = Border2397
        Me.textBoxCell272.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2397})
        Me.textBoxCell272.TabIndex = 1429
        '
        'textBoxCell273
        '
        Me.textBoxCell273.Location = New System.Drawing.Point(633, 1552)
        Me.textBoxCell273.Name = "textBoxCell273"
        Me.textBoxCell273.Size = New System.Drawing.Size(64, 21)
        Border2398.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2398.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2398.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2398.Border = Border2398
        Me.textBoxCell273.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2398})
        Me.textBoxCell273.TabIndex = 1430
        '
        'textBoxCell274
        '
        Me.textBoxCell274.Location = New System.Drawing.Point(633, 1573)
        Me.textBoxCell274.Name = "textBoxCell274"
        Me.textBoxCell274.Size = New System.Drawing.Size(64, 21)
        Border2399.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2399.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2399.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2399.Border = Border2399
        Me.textBoxCell274.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2399})
        Me.textBoxCell274.TabIndex = 1431
        '
        'textBoxCell279
        '
        Me.textBoxCell279.Location = New System.Drawing.Point(633, 1594)
        Me.textBoxCell279.Name = "textBoxCell279"
        Me.textBoxCell279.Size = New System.Drawing.Size(64, 20)
        Border2400.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2400.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2400.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2400.Border = Border2400
        Me.textBoxCell279.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2400})
        Me.textBoxCell279.TabIndex = 1432
        '
        'textBoxCell301
        '
        Me.textBoxCell301.Location = New System.Drawing.Point(633, 1614)
        Me.textBoxCell301.Name = "textBoxCell301"
        Me.textBoxCell301.Size = New System.Drawing.Size(64, 21)
        Border2401.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2401.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border2401.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle2401.Border = Border2401
        Me.textBoxCell301.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2401})
        Me.textBoxCell301.TabIndex = 1433
        '
        'textBoxCell302
        '
        Me.textBoxCell302.Location = New System.Drawing.Point(654, 1284)
        Me.textBoxCell302.Name = "textBoxCell302"
        Me.textBoxCell302.Size = New System.Drawing.Size(43, 41)
        Me.textBoxCell302.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.textBoxCell302.TabIndex = 1457
        '
        'textBoxCell819
        '
        Me.textBoxCell819.Location = New System.Drawing.Point(646, 1325)
        Me.textBoxCell819.Name = "textBoxCell819"
        Me.textBoxCell819.Selectable = False
        Me.textBoxCell819.Size = New System.Drawing.Size(21, 21)
        CellStyle2402.Border = Border2402
        Me.textBoxCell819.Style = CellStyle2402
        Me.textBoxCell819.TabIndex = 1461
        Me.textBoxCell819.Value = "39b"
        '
        'checkBoxCell24
        '
        Me.checkBoxCell24.Location = New System.Drawing.Point(675, 1325)
        Me.checkBoxCell24.Name = "checkBoxCell24"
        Me.checkBoxCell24.Size = New System.Drawing.Size(22, 21)
        Me.checkBoxCell24.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell24.TabIndex = 1502
        '
        'labelCell610
        '
        Me.labelCell610.Location = New System.Drawing.Point(683, 1470)
        Me.labelCell610.Name = "labelCell610"
        Me.labelCell610.ReadOnly = False
        Me.labelCell610.Selectable = False
        Me.labelCell610.Size = New System.Drawing.Size(14, 20)
        CellStyle2403.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        CellStyle2403.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell610.Style = CellStyle2403
        Me.labelCell610.TabIndex = 1508
        Me.labelCell610.Value = ""
        '
        'labelCell485
        '
        Me.labelCell485.Location = New System.Drawing.Point(683, 1656)
        Me.labelCell485.Name = "labelCell485"
        Me.labelCell485.ReadOnly = False
        Me.labelCell485.Selectable = False
        Me.labelCell485.Size = New System.Drawing.Size(14, 20)
        CellStyle2404.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        CellStyle2404.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell485.Style = CellStyle2404
        Me.labelCell485.TabIndex = 1517
        Me.labelCell485.Value = ""
        '
        'labelCell85
        '
        Me.labelCell85.Location = New System.Drawing.Point(156, 1305)
        Me.labelCell85.Name = "labelCell85"
        Me.labelCell85.ReadOnly = False
        Me.labelCell85.Selectable = False
        Me.labelCell85.Size = New System.Drawing.Size(48, 20)
        CellStyle2405.Border = Border2403
        Me.labelCell85.Style = CellStyle2405
        Me.labelCell85.TabIndex = 1539
        Me.labelCell85.Value = "if:"
        '
        'textBoxCell250
        '
        Me.textBoxCell250.Location = New System.Drawing.Point(142, 1264)
        Me.textBoxCell250.Name = "textBoxCell250"
        Me.textBoxCell250.Selectable = False
        Me.textBoxCell250.Size = New System.Drawing.Size(14, 20)
        CellStyle2406.Border = Border2404
        CellStyle2406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2406.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell250.Style = CellStyle2406
        Me.textBoxCell250.TabIndex = 1540
        '
        'textBoxCell896
        '
        Me.textBoxCell896.Location = New System.Drawing.Point(142, 1284)
        Me.textBoxCell896.Name = "textBoxCell896"
        Me.textBoxCell896.Selectable = False
        Me.textBoxCell896.Size = New System.Drawing.Size(14, 21)
        CellStyle2407.Border = Border2405
        CellStyle2407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2407.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell896.Style = CellStyle2407
        Me.textBoxCell896.TabIndex = 1542
        Me.textBoxCell896.Value = "a"
        '
        'textBoxCell897
        '
        Me.textBoxCell897.Location = New System.Drawing.Point(142, 1305)
        Me.textBoxCell897.Name = "textBoxCell897"
        Me.textBoxCell897.Selectable = False
        Me.textBoxCell897.Size = New System.Drawing.Size(14, 20)
        CellStyle2408.Border = Border2406
        CellStyle2408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2408.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell897.Style = CellStyle2408
        Me.textBoxCell897.TabIndex = 1543
        '
        'textBoxCell898
        '
        Me.textBoxCell898.Location = New System.Drawing.Point(142, 1325)
        Me.textBoxCell898.Name = "textBoxCell898"
        Me.textBoxCell898.Selectable = False
        Me.textBoxCell898.Size = New System.Drawing.Size(14, 21)
        CellStyle2409.Border = Border2407
        CellStyle2409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2409.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell898.Style = CellStyle2409
        Me.textBoxCell898.TabIndex = 1544
        Me.textBoxCell898.Value = "b"
        '
        'textBoxCell899
        '
        Me.textBoxCell899.Location = New System.Drawing.Point(142, 1367)
        Me.textBoxCell899.Name = "textBoxCell899"
        Me.textBoxCell899.Selectable = False
        Me.textBoxCell899.Size = New System.Drawing.Size(14, 20)
        CellStyle2410.Border = Border2408
        CellStyle2410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2410.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell899.Style = CellStyle2410
        Me.textBoxCell899.TabIndex = 1545
        '
        'labelCell653
        '
        Me.labelCell653.Location = New System.Drawing.Point(142, 1387)
        Me.labelCell653.Name = "labelCell653"
        Me.labelCell653.ReadOnly = False
        Me.labelCell653.Selectable = False
        Me.labelCell653.Size = New System.Drawing.Size(14, 21)
        CellStyle2411.Border = Border2409
        CellStyle2411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2411.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell653.Style = CellStyle2411
        Me.labelCell653.TabIndex = 1546
        '
        'labelCell654
        '
        Me.labelCell654.Location = New System.Drawing.Point(142, 1408)
        Me.labelCell654.Name = "labelCell654"
        Me.labelCell654.ReadOnly = False
        Me.labelCell654.Selectable = False
        Me.labelCell654.Size = New System.Drawing.Size(14, 21)
        CellStyle2412.Border = Border2410
        CellStyle2412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2412.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell654.Style = CellStyle2412
        Me.labelCell654.TabIndex = 1547
        '
        'labelCell655
        '
        Me.labelCell655.Location = New System.Drawing.Point(142, 1429)
        Me.labelCell655.Name = "labelCell655"
        Me.labelCell655.ReadOnly = False
        Me.labelCell655.Selectable = False
        Me.labelCell655.Size = New System.Drawing.Size(14, 20)
        CellStyle2413.Border = Border2411
        CellStyle2413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2413.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell655.Style = CellStyle2413
        Me.labelCell655.TabIndex = 1548
        '
        'labelCell656
        '
        Me.labelCell656.Location = New System.Drawing.Point(142, 1449)
        Me.labelCell656.Name = "labelCell656"
        Me.labelCell656.ReadOnly = False
        Me.labelCell656.Selectable = False
        Me.labelCell656.Size = New System.Drawing.Size(14, 21)
        CellStyle2414.Border = Border2412
        CellStyle2414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2414.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell656.Style = CellStyle2414
        Me.labelCell656.TabIndex = 1549
        '
        'labelCell657
        '
        Me.labelCell657.Location = New System.Drawing.Point(142, 1470)
        Me.labelCell657.Name = "labelCell657"
        Me.labelCell657.ReadOnly = False
        Me.labelCell657.Selectable = False
        Me.labelCell657.Size = New System.Drawing.Size(14, 20)
        CellStyle2415.Border = Border2413
        CellStyle2415.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2415.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell657.Style = CellStyle2415
        Me.labelCell657.TabIndex = 1550
        '
        'labelCell658
        '
        Me.labelCell658.Location = New System.Drawing.Point(142, 1490)
        Me.labelCell658.Name = "labelCell658"
        Me.labelCell658.ReadOnly = False
        Me.labelCell658.Selectable = False
        Me.labelCell658.Size = New System.Drawing.Size(14, 21)
        CellStyle2416.Border = Border2414
        CellStyle2416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2416.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell658.Style = CellStyle2416
        Me.labelCell658.TabIndex = 1551
        '
        'labelCell659
        '
        Me.labelCell659.Location = New System.Drawing.Point(142, 1511)
        Me.labelCell659.Name = "labelCell659"
        Me.labelCell659.ReadOnly = False
        Me.labelCell659.Selectable = False
        Me.labelCell659.Size = New System.Drawing.Size(14, 21)
        CellStyle2417.Border = Border2415
        CellStyle2417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2417.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell659.Style = CellStyle2417
        Me.labelCell659.TabIndex = 1552
        '
        'labelCell660
        '
        Me.labelCell660.Location = New System.Drawing.Point(142, 1532)
        Me.labelCell660.Name = "labelCell660"
        Me.labelCell660.ReadOnly = False
        Me.labelCell660.Selectable = False
        Me.labelCell660.Size = New System.Drawing.Size(14, 20)
        CellStyle2418.Border = Border2416
        CellStyle2418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2418.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell660.Style = CellStyle2418
        Me.labelCell660.TabIndex = 1553
        '
        'labelCell661
        '
        Me.labelCell661.Location = New System.Drawing.Point(142, 1552)
        Me.labelCell661.Name = "labelCell661"
        Me.labelCell661.ReadOnly = False
        Me.labelCell661.Selectable = False
        Me.labelCell661.Size = New System.Drawing.Size(14, 21)
        CellStyle2419.Border = Border2417
        CellStyle2419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2419.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell661.Style = CellStyle2419
        Me.labelCell661.TabIndex = 1554
        '
        'labelCell662
        '
        Me.labelCell662.Location = New System.Drawing.Point(142, 1573)
        Me.labelCell662.Name = "labelCell662"
        Me.labelCell662.ReadOnly = False
        Me.labelCell662.Selectable = False
        Me.labelCell662.Size = New System.Drawing.Size(14, 21)
        CellStyle2420.Border = Border2418
        CellStyle2420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2420.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell662.Style = CellStyle2420
        Me.labelCell662.TabIndex = 1555
        '
        'labelCell663
        '
        Me.labelCell663.Location = New System.Drawing.Point(142, 1594)
        Me.labelCell663.Name = "labelCell663"
        Me.labelCell663.ReadOnly = False
        Me.labelCell663.Selectable = False
        Me.labelCell663.Size = New System.Drawing.Size(14, 20)
        CellStyle2421.Border = Border2419
        CellStyle2421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2421.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell663.Style = CellStyle2421
        Me.labelCell663.TabIndex = 1556
        '
        'labelCell664
        '
        Me.labelCell664.Location = New System.Drawing.Point(142, 1614)
        Me.labelCell664.Name = "labelCell664"
        Me.labelCell664.ReadOnly = False
        Me.labelCell664.Selectable = False
        Me.labelCell664.Size = New System.Drawing.Size(14, 21)
        CellStyle2422.Border = Border2420
        CellStyle2422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2422.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell664.Style = CellStyle2422
        Me.labelCell664.TabIndex = 1557
        '
        'labelCell665
        '
        Me.labelCell665.Location = New System.Drawing.Point(142, 1635)
        Me.labelCell665.Name = "labelCell665"
        Me.labelCell665.ReadOnly = False
        Me.labelCell665.Selectable = False
        Me.labelCell665.Size = New System.Drawing.Size(14, 21)
        CellStyle2423.Border = Border2421
        CellStyle2423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2423.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell665.Style = CellStyle2423
        Me.labelCell665.TabIndex = 1558
        '
        'labelCell666
        '
        Me.labelCell666.Location = New System.Drawing.Point(142, 1656)
        Me.labelCell666.Name = "labelCell666"
        Me.labelCell666.ReadOnly = False
        Me.labelCell666.Selectable = False
        Me.labelCell666.Size = New System.Drawing.Size(14, 20)
        CellStyle2424.Border = Border2422
        CellStyle2424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle2424.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.labelCell666.Style = CellStyle2424
        Me.labelCell666.TabIndex = 1559
        '
        'textBoxCell935
        '
        Me.textBoxCell935.Location = New System.Drawing.Point(697, 1264)
        Me.textBoxCell935.Name = "textBoxCell935"
        Me.textBoxCell935.Selectable = False
        Me.textBoxCell935.Size = New System.Drawing.Size(23, 20)
        CellStyle2425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell935.Style = CellStyle2425
        Me.textBoxCell935.TabIndex = 1581

    End Sub

End Class
