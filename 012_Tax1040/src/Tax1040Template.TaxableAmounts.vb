Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim CellStyle292 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border292 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle293 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border293 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle294 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border294 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle295 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border295 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle296 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border296 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle297 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border297 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle298 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border298 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle299 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border299 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle300 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border300 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle301 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border301 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle302 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border302 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle303 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border303 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle304 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border304 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle305 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border305 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle306 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border306 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle307 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border307 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle308 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border308 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle309 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border309 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle310 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border310 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle311 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border311 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle312 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border312 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle313 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border313 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle314 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border314 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle315 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border315 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle316 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border316 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle317 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border317 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle318 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border318 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle319 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border319 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle320 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border320 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle321 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border321 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle322 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border322 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        '
        'textBoxCell189
        '
        Me.textBoxCell189.Location = New System.Drawing.Point(536, 720)
        Me.textBoxCell189.Name = "textBoxCell189"
        Me.textBoxCell189.ReadOnly = True
        Me.textBoxCell189.Selectable = False
        Me.textBoxCell189.Size = New System.Drawing.Size(13, 21)
        CellStyle292.Border = Border292
        Me.textBoxCell189.Style = CellStyle292
        Me.textBoxCell189.TabIndex = 471
        Me.textBoxCell189.Value = "b"
        '
        'textBoxCell190
        '
        Me.textBoxCell190.Location = New System.Drawing.Point(549, 720)
        Me.textBoxCell190.Name = "textBoxCell190"
        Me.textBoxCell190.ReadOnly = True
        Me.textBoxCell190.Selectable = False
        Me.textBoxCell190.Size = New System.Drawing.Size(148, 21)
        CellStyle293.Border = Border293
        Me.textBoxCell190.Style = CellStyle293
        Me.textBoxCell190.TabIndex = 472
        Me.textBoxCell190.Value = "Taxable amount"
        '
        'textBoxCell191
        '
        Me.textBoxCell191.Location = New System.Drawing.Point(697, 720)
        Me.textBoxCell191.Name = "textBoxCell191"
        Me.textBoxCell191.ReadOnly = True
        Me.textBoxCell191.Selectable = False
        Me.textBoxCell191.Size = New System.Drawing.Size(23, 21)
        Border294.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border294.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border294.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border294.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle294.Border = Border294
        CellStyle294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle294.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell191.Style = CellStyle294
        Me.textBoxCell191.TabIndex = 473
        Me.textBoxCell191.Value = "15b"
        '
        'textBoxCell192
        '
        Me.textBoxCell192.Location = New System.Drawing.Point(720, 720)
        Me.textBoxCell192.Name = "textBoxCell192"
        Me.textBoxCell192.Size = New System.Drawing.Size(140, 21)
        Border295.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border295.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border295.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border295.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle295.Border = Border295
        Me.textBoxCell192.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle295})
        Me.textBoxCell192.TabIndex = 474
        '
        'textBoxCell195
        '
        Me.textBoxCell195.Location = New System.Drawing.Point(273, 741)
        Me.textBoxCell195.Name = "textBoxCell195"
        Me.textBoxCell195.ReadOnly = True
        Me.textBoxCell195.Selectable = False
        Me.textBoxCell195.Size = New System.Drawing.Size(43, 21)
        Border296.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border296.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border296.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border296.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle296.Border = Border296
        CellStyle296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle296.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell195.Style = CellStyle296
        Me.textBoxCell195.TabIndex = 477
        Me.textBoxCell195.Value = "16a"
        '
        'textBoxCell196
        '
        Me.textBoxCell196.Location = New System.Drawing.Point(316, 741)
        Me.textBoxCell196.Name = "textBoxCell196"
        Me.textBoxCell196.Size = New System.Drawing.Size(194, 21)
        Border297.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border297.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border297.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border297.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle297.Border = Border297
        Me.textBoxCell196.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle297})
        Me.textBoxCell196.TabIndex = 478
        '
        'textBoxCell197
        '
        Me.textBoxCell197.Location = New System.Drawing.Point(510, 741)
        Me.textBoxCell197.Name = "textBoxCell197"
        Me.textBoxCell197.Size = New System.Drawing.Size(26, 21)
        Border298.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border298.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border298.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border298.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle298.Border = Border298
        Me.textBoxCell197.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle298})
        Me.textBoxCell197.TabIndex = 479
        '
        'textBoxCell198
        '
        Me.textBoxCell198.Location = New System.Drawing.Point(536, 741)
        Me.textBoxCell198.Name = "textBoxCell198"
        Me.textBoxCell198.ReadOnly = True
        Me.textBoxCell198.Selectable = False
        Me.textBoxCell198.Size = New System.Drawing.Size(13, 21)
        CellStyle299.Border = Border299
        Me.textBoxCell198.Style = CellStyle299
        Me.textBoxCell198.TabIndex = 480
        Me.textBoxCell198.Value = "b"
        '
        'textBoxCell199
        '
        Me.textBoxCell199.Location = New System.Drawing.Point(549, 741)
        Me.textBoxCell199.Name = "textBoxCell199"
        Me.textBoxCell199.ReadOnly = True
        Me.textBoxCell199.Selectable = False
        Me.textBoxCell199.Size = New System.Drawing.Size(148, 21)
        CellStyle300.Border = Border300
        Me.textBoxCell199.Style = CellStyle300
        Me.textBoxCell199.TabIndex = 481
        Me.textBoxCell199.Value = "Taxable amount"
        '
        'textBoxCell200
        '
        Me.textBoxCell200.Location = New System.Drawing.Point(697, 741)
        Me.textBoxCell200.Name = "textBoxCell200"
        Me.textBoxCell200.ReadOnly = True
        Me.textBoxCell200.Selectable = False
        Me.textBoxCell200.Size = New System.Drawing.Size(23, 21)
        Border301.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border301.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border301.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border301.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle301.Border = Border301
        CellStyle301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle301.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell200.Style = CellStyle301
        Me.textBoxCell200.TabIndex = 482
        Me.textBoxCell200.Value = "16b"
        '
        'textBoxCell201
        '
        Me.textBoxCell201.Location = New System.Drawing.Point(720, 741)
        Me.textBoxCell201.Name = "textBoxCell201"
        Me.textBoxCell201.Size = New System.Drawing.Size(140, 21)
        Border302.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border302.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border302.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border302.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle302.Border = Border302
        Me.textBoxCell201.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle302})
        Me.textBoxCell201.TabIndex = 483
        '
        'textBoxCell209
        '
        Me.textBoxCell209.Location = New System.Drawing.Point(697, 762)
        Me.textBoxCell209.Name = "textBoxCell209"
        Me.textBoxCell209.ReadOnly = True
        Me.textBoxCell209.Selectable = False
        Me.textBoxCell209.Size = New System.Drawing.Size(23, 21)
        Border303.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border303.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border303.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border303.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle303.Border = Border303
        CellStyle303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle303.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell209.Style = CellStyle303
        Me.textBoxCell209.TabIndex = 491
        Me.textBoxCell209.Value = "17"
        '
        'textBoxCell210
        '
        Me.textBoxCell210.Location = New System.Drawing.Point(720, 762)
        Me.textBoxCell210.Name = "textBoxCell210"
        Me.textBoxCell210.Size = New System.Drawing.Size(140, 21)
        Border304.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border304.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border304.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border304.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle304.Border = Border304
        Me.textBoxCell210.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle304})
        Me.textBoxCell210.TabIndex = 492
        '
        'textBoxCell218
        '
        Me.textBoxCell218.Location = New System.Drawing.Point(697, 783)
        Me.textBoxCell218.Name = "textBoxCell218"
        Me.textBoxCell218.ReadOnly = True
        Me.textBoxCell218.Selectable = False
        Me.textBoxCell218.Size = New System.Drawing.Size(23, 21)
        Border305.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border305.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border305.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border305.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle305.Border = Border305
        CellStyle305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle305.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell218.Style = CellStyle305
        Me.textBoxCell218.TabIndex = 500
        Me.textBoxCell218.Value = "18"
        '
        'textBoxCell219
        '
        Me.textBoxCell219.Location = New System.Drawing.Point(720, 783)
        Me.textBoxCell219.Name = "textBoxCell219"
        Me.textBoxCell219.Size = New System.Drawing.Size(140, 21)
        Border306.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border306.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border306.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border306.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle306.Border = Border306
        Me.textBoxCell219.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle306})
        Me.textBoxCell219.TabIndex = 501
        '
        'textBoxCell227
        '
        Me.textBoxCell227.Location = New System.Drawing.Point(697, 804)
        Me.textBoxCell227.Name = "textBoxCell227"
        Me.textBoxCell227.ReadOnly = True
        Me.textBoxCell227.Selectable = False
        Me.textBoxCell227.Size = New System.Drawing.Size(23, 21)
        Border307.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border307.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border307.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border307.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle307.Border = Border307
        CellStyle307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle307.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell227.Style = CellStyle307
        Me.textBoxCell227.TabIndex = 509
        Me.textBoxCell227.Value = "19"
        '
        'textBoxCell228
        '
        Me.textBoxCell228.Location = New System.Drawing.Point(720, 804)
        Me.textBoxCell228.Name = "textBoxCell228"
        Me.textBoxCell228.Size = New System.Drawing.Size(140, 21)
        Border308.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border308.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border308.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border308.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle308.Border = Border308
        Me.textBoxCell228.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle308})
        Me.textBoxCell228.TabIndex = 510
        '
        'textBoxCell231
        '
        Me.textBoxCell231.Location = New System.Drawing.Point(273, 825)
        Me.textBoxCell231.Name = "textBoxCell231"
        Me.textBoxCell231.ReadOnly = True
        Me.textBoxCell231.Selectable = False
        Me.textBoxCell231.Size = New System.Drawing.Size(43, 21)
        CellStyle309.Border = Border309
        CellStyle309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle309.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell231.Style = CellStyle309
        Me.textBoxCell231.TabIndex = 513
        Me.textBoxCell231.Value = "20a"
        '
        'textBoxCell232
        '
        Me.textBoxCell232.Location = New System.Drawing.Point(316, 825)
        Me.textBoxCell232.Name = "textBoxCell232"
        Me.textBoxCell232.Size = New System.Drawing.Size(194, 21)
        Border310.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border310.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border310.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle310.Border = Border310
        Me.textBoxCell232.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle310})
        Me.textBoxCell232.TabIndex = 514
        '
        'textBoxCell233
        '
        Me.textBoxCell233.Location = New System.Drawing.Point(510, 825)
        Me.textBoxCell233.Name = "textBoxCell233"
        Me.textBoxCell233.Size = New System.Drawing.Size(26, 21)
        Border311.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border311.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border311.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle311.Border = Border311
        Me.textBoxCell233.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle311})
        Me.textBoxCell233.TabIndex = 515
        '
        'textBoxCell234
        '
        Me.textBoxCell234.Location = New System.Drawing.Point(536, 825)
        Me.textBoxCell234.Name = "textBoxCell234"
        Me.textBoxCell234.ReadOnly = True
        Me.textBoxCell234.Selectable = False
        Me.textBoxCell234.Size = New System.Drawing.Size(13, 21)
        CellStyle312.Border = Border312
        Me.textBoxCell234.Style = CellStyle312
        Me.textBoxCell234.TabIndex = 516
        Me.textBoxCell234.Value = "b"
        '
        'textBoxCell235
        '
        Me.textBoxCell235.Location = New System.Drawing.Point(549, 825)
        Me.textBoxCell235.Name = "textBoxCell235"
        Me.textBoxCell235.ReadOnly = True
        Me.textBoxCell235.Selectable = False
        Me.textBoxCell235.Size = New System.Drawing.Size(148, 21)
        CellStyle313.Border = Border313
        Me.textBoxCell235.Style = CellStyle313
        Me.textBoxCell235.TabIndex = 517
        Me.textBoxCell235.Value = "Taxable amount"
        '
        'textBoxCell236
        '
        Me.textBoxCell236.Location = New System.Drawing.Point(697, 825)
        Me.textBoxCell236.Name = "textBoxCell236"
        Me.textBoxCell236.ReadOnly = True
        Me.textBoxCell236.Selectable = False
        Me.textBoxCell236.Size = New System.Drawing.Size(23, 21)
        Border314.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border314.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border314.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border314.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle314.Border = Border314
        CellStyle314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle314.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell236.Style = CellStyle314
        Me.textBoxCell236.TabIndex = 518
        Me.textBoxCell236.Value = "20b"
        '
        'textBoxCell237
        '
        Me.textBoxCell237.Location = New System.Drawing.Point(720, 825)
        Me.textBoxCell237.Name = "textBoxCell237"
        Me.textBoxCell237.Size = New System.Drawing.Size(140, 21)
        Border315.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border315.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border315.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border315.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle315.Border = Border315
        Me.textBoxCell237.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle315})
        Me.textBoxCell237.TabIndex = 519
        '
        'textBoxCell245
        '
        Me.textBoxCell245.Location = New System.Drawing.Point(697, 846)
        Me.textBoxCell245.Name = "textBoxCell245"
        Me.textBoxCell245.ReadOnly = True
        Me.textBoxCell245.Selectable = False
        Me.textBoxCell245.Size = New System.Drawing.Size(23, 21)
        Border316.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border316.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border316.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border316.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle316.Border = Border316
        CellStyle316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle316.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell245.Style = CellStyle316
        Me.textBoxCell245.TabIndex = 527
        Me.textBoxCell245.Value = "21"
        '
        'textBoxCell246
        '
        Me.textBoxCell246.Location = New System.Drawing.Point(720, 846)
        Me.textBoxCell246.Name = "textBoxCell246"
        Me.textBoxCell246.Size = New System.Drawing.Size(140, 21)
        Border317.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border317.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border317.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border317.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle317.Border = Border317
        Me.textBoxCell246.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle317})
        Me.textBoxCell246.TabIndex = 528
        '
        'textBoxCell94
        '
        Me.textBoxCell94.Location = New System.Drawing.Point(207, 531)
        Me.textBoxCell94.Name = "textBoxCell94"
        Me.textBoxCell94.ReadOnly = True
        Me.textBoxCell94.Selectable = False
        Me.textBoxCell94.Size = New System.Drawing.Size(342, 21)
        CellStyle318.Border = Border318
        Me.textBoxCell94.Style = CellStyle318
        Me.textBoxCell94.TabIndex = 529
        Me.textBoxCell94.Value = " interest. Attach Schedule B if required   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  ."
        '
        'textBoxCell95
        '
        Me.textBoxCell95.Location = New System.Drawing.Point(273, 552)
        Me.textBoxCell95.Name = "textBoxCell95"
        Me.textBoxCell95.ReadOnly = True
        Me.textBoxCell95.Selectable = False
        Me.textBoxCell95.Size = New System.Drawing.Size(43, 21)
        CellStyle319.Border = Border319
        CellStyle319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell95.Style = CellStyle319
        Me.textBoxCell95.TabIndex = 530
        Me.textBoxCell95.Value = "Do not"
        '
        'textBoxCell96
        '
        Me.textBoxCell96.Location = New System.Drawing.Point(316, 552)
        Me.textBoxCell96.Name = "textBoxCell96"
        Me.textBoxCell96.ReadOnly = True
        Me.textBoxCell96.Selectable = False
        Me.textBoxCell96.Size = New System.Drawing.Size(194, 21)
        CellStyle320.Border = Border320
        Me.textBoxCell96.Style = CellStyle320
        Me.textBoxCell96.TabIndex = 531
        Me.textBoxCell96.Value = "include on line 8a.  .  .  "
        '
        'textBoxCell97
        '
        Me.textBoxCell97.Location = New System.Drawing.Point(510, 552)
        Me.textBoxCell97.Name = "textBoxCell97"
        Me.textBoxCell97.ReadOnly = True
        Me.textBoxCell97.Selectable = False
        Me.textBoxCell97.Size = New System.Drawing.Size(26, 21)
        Border321.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border321.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border321.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle321.Border = Border321
        CellStyle321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle321.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell97.Style = CellStyle321
        Me.textBoxCell97.TabIndex = 532
        Me.textBoxCell97.Value = "8b"
        '
        'textBoxCell98
        '
        Me.textBoxCell98.Location = New System.Drawing.Point(536, 552)
        Me.textBoxCell98.Name = "textBoxCell98"
        Me.textBoxCell98.Size = New System.Drawing.Size(95, 21)
        Border322.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border322.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border322.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle322.Border = Border322
        Me.textBoxCell98.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle322})
        Me.textBoxCell98.TabIndex = 533
        '
        'textBoxCell99
        '
        Me.textBoxCell99.Location = New System.Drawing.Point(142, 510)
        Me.textBoxCell99.Name = "textBoxCell99"
        Me.textBoxCell99.ReadOnly = True
        Me.textBoxCell99.Selectable = False
        Me.textBoxCell99.Size = New System.Drawing.Size(14, 21)
    End Sub

End Class
