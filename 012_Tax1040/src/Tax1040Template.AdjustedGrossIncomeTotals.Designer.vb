Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim newCellStyle201 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border301 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle202 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border302 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle203 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border303 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle204 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border304 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle205 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border305 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle206 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border306 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle207 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border307 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle208 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border308 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle209 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border309 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle210 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border310 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle211 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border311 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle212 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border312 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle213 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border313 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle214 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border314 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle215 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border315 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle216 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border316 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle217 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border317 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle218 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border318 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle219 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border319 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle220 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border320 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle221 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border321 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle222 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border322 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle223 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border323 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle224 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border324 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle225 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border325 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle226 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border326 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle227 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border327 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle228 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border328 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle229 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border329 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle230 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border330 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle231 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border331 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle232 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border332 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle233 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border333 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle234 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border334 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle235 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border335 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim newCellStyle236 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border336 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        newCellStyle201.Border = Border301
        newCellStyle201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell207.Style = newCellStyle201
        Me.textBoxCell207.TabIndex = 654
        Me.textBoxCell207.Value = "36"
        'textBoxCell208
        Me.textBoxCell208.Location = New System.Drawing.Point(156, 1182)
        Me.textBoxCell208.Name = "textBoxCell208"
        Me.textBoxCell208.ReadOnly = True
        Me.textBoxCell208.Selectable = False
        Me.textBoxCell208.Size = New System.Drawing.Size(541, 21)
        newCellStyle202.Border = Border302
        Me.textBoxCell208.Style = newCellStyle202
        Me.textBoxCell208.TabIndex = 655
        Me.textBoxCell208.Value = "Add lines 23 through 31a and 32 through 35   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  ."
        'textBoxCell211
        Me.textBoxCell211.Location = New System.Drawing.Point(124, 1203)
        Me.textBoxCell211.Name = "textBoxCell211"
        Me.textBoxCell211.ReadOnly = True
        Me.textBoxCell211.Size = New System.Drawing.Size(18, 21)
        Border303.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        newCellStyle203.Border = Border303
        newCellStyle203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell211.Style = newCellStyle203
        Me.textBoxCell211.TabIndex = 656
        Me.textBoxCell211.Value = "37"
        'textBoxCell212
        Me.textBoxCell212.Location = New System.Drawing.Point(156, 1203)
        Me.textBoxCell212.Name = "textBoxCell212"
        Me.textBoxCell212.ReadOnly = True
        Me.textBoxCell212.Selectable = False
        Me.textBoxCell212.Size = New System.Drawing.Size(198, 21)
        Border304.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        newCellStyle204.Border = Border304
        Me.textBoxCell212.Style = newCellStyle204
        Me.textBoxCell212.TabIndex = 657
        Me.textBoxCell212.Value = "Substract line 36 from line 22. This is your"
        'textBoxCell215
        Me.textBoxCell215.Location = New System.Drawing.Point(551, 888)
        Me.textBoxCell215.Name = "textBoxCell215"
        Me.textBoxCell215.Size = New System.Drawing.Size(82, 21)
        Border305.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        newCellStyle205.Border = Border305
        Me.textBoxCell215.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle205})
        Me.textBoxCell215.TabIndex = 660
        'textBoxCell216
        Me.textBoxCell216.Location = New System.Drawing.Point(697, 888)
        Me.textBoxCell216.Name = "textBoxCell216"
        Me.textBoxCell216.ReadOnly = True
        Me.textBoxCell216.Size = New System.Drawing.Size(23, 294)
        Border306.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        newCellStyle206.Border = Border306
        Me.textBoxCell216.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), newCellStyle206})
        Me.textBoxCell216.TabIndex = 661
        'textBoxCell217
        Me.textBoxCell217.Location = New System.Drawing.Point(720, 888)
        Me.textBoxCell217.Name = "textBoxCell217"
        Me.textBoxCell217.ReadOnly = True
        Me.textBoxCell217.Selectable = False
        Me.textBoxCell217.Size = New System.Drawing.Size(140, 315)
        Border307.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        newCellStyle207.Border = Border307
        Me.textBoxCell217.Style = newCellStyle207
        Me.textBoxCell217.TabIndex = 662
        'textBoxCell220
        Me.textBoxCell220.Location = New System.Drawing.Point(551, 909)
        Me.textBoxCell220.Name = "textBoxCell220"
        Me.textBoxCell220.Size = New System.Drawing.Size(82, 42)
        Border308.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border308.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border308.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border308.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle208.Border = Border308
        Me.textBoxCell220.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle208})
        Me.textBoxCell220.TabIndex = 663
        'textBoxCell229
        Me.textBoxCell229.Location = New System.Drawing.Point(512, 972)
        Me.textBoxCell229.Name = "textBoxCell229"
        Me.textBoxCell229.ReadOnly = True
        Me.textBoxCell229.Selectable = False
        Me.textBoxCell229.Size = New System.Drawing.Size(39, 21)
        Border309.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border309.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border309.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border309.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle209.Border = Border309
        newCellStyle209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle209.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell229.Style = newCellStyle209
        Me.textBoxCell229.TabIndex = 670
        Me.textBoxCell229.Value = "26"
        'textBoxCell253
        Me.textBoxCell253.Location = New System.Drawing.Point(512, 1098)
        Me.textBoxCell253.Name = "textBoxCell253"
        Me.textBoxCell253.ReadOnly = True
        Me.textBoxCell253.Selectable = False
        Me.textBoxCell253.Size = New System.Drawing.Size(39, 21)
        Border310.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border310.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border310.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border310.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle210.Border = Border310
        newCellStyle210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle210.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell253.Style = newCellStyle210
        Me.textBoxCell253.TabIndex = 685
        Me.textBoxCell253.Value = "32"
        'textBoxCell255
        Me.textBoxCell255.Location = New System.Drawing.Point(551, 1098)
        Me.textBoxCell255.Name = "textBoxCell255"
        Me.textBoxCell255.Size = New System.Drawing.Size(82, 21)
        Border311.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border311.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border311.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border311.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle211.Border = Border311
        Me.textBoxCell255.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle211})
        Me.textBoxCell255.TabIndex = 687
        'textBoxCell260
        Me.textBoxCell260.Location = New System.Drawing.Point(512, 1119)
        Me.textBoxCell260.Name = "textBoxCell260"
        Me.textBoxCell260.ReadOnly = True
        Me.textBoxCell260.Selectable = False
        Me.textBoxCell260.Size = New System.Drawing.Size(39, 21)
        Border312.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border312.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border312.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border312.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle212.Border = Border312
        newCellStyle212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle212.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell260.Style = newCellStyle212
        Me.textBoxCell260.TabIndex = 692
        Me.textBoxCell260.Value = "33"
        'textBoxCell262
        Me.textBoxCell262.Location = New System.Drawing.Point(551, 1119)
        Me.textBoxCell262.Name = "textBoxCell262"
        Me.textBoxCell262.Size = New System.Drawing.Size(82, 21)
        Border313.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border313.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border313.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border313.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle213.Border = Border313
        Me.textBoxCell262.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle213})
        Me.textBoxCell262.TabIndex = 694
        'textBoxCell269
        Me.textBoxCell269.Location = New System.Drawing.Point(697, 1182)
        Me.textBoxCell269.Name = "textBoxCell269"
        Me.textBoxCell269.ReadOnly = True
        Me.textBoxCell269.Size = New System.Drawing.Size(23, 21)
        Border314.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border314.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border314.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border314.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle214.Border = Border314
        newCellStyle214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell269.Style = newCellStyle214
        Me.textBoxCell269.TabIndex = 701
        Me.textBoxCell269.Value = "36"
        'textBoxCell276
        Me.textBoxCell276.Location = New System.Drawing.Point(697, 1203)
        Me.textBoxCell276.Name = "textBoxCell276"
        Me.textBoxCell276.ReadOnly = True
        Me.textBoxCell276.Size = New System.Drawing.Size(23, 21)
        Border315.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border315.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border315.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border315.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle215.Border = Border315
        newCellStyle215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell276.Style = newCellStyle215
        Me.textBoxCell276.TabIndex = 708
        Me.textBoxCell276.Value = "37"
        'textBoxCell277
        Me.textBoxCell277.Location = New System.Drawing.Point(720, 1203)
        Me.textBoxCell277.Name = "textBoxCell277"
        Me.textBoxCell277.Size = New System.Drawing.Size(140, 21)
        Border316.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border316.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border316.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border316.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        newCellStyle216.Border = Border316
        Me.textBoxCell277.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle216})
        Me.textBoxCell277.TabIndex = 709
        'textBoxCell285
        Me.textBoxCell285.Location = New System.Drawing.Point(142, 888)
        Me.textBoxCell285.Name = "textBoxCell285"
        Me.textBoxCell285.ReadOnly = True
        Me.textBoxCell285.Selectable = False
        Me.textBoxCell285.Size = New System.Drawing.Size(14, 21)
        Border317.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        newCellStyle217.Border = Border317
        newCellStyle217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle217.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell285.Style = newCellStyle217
        Me.textBoxCell285.TabIndex = 717
        'textBoxCell286
        Me.textBoxCell286.Location = New System.Drawing.Point(142, 909)
        Me.textBoxCell286.Name = "textBoxCell286"
        Me.textBoxCell286.ReadOnly = True
        Me.textBoxCell286.Selectable = False
        Me.textBoxCell286.Size = New System.Drawing.Size(14, 21)
        newCellStyle218.Border = Border318
        newCellStyle218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle218.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell286.Style = newCellStyle218
        Me.textBoxCell286.TabIndex = 718
        'textBoxCell287
        Me.textBoxCell287.Location = New System.Drawing.Point(142, 930)
        Me.textBoxCell287.Name = "textBoxCell287"
        Me.textBoxCell287.ReadOnly = True
        Me.textBoxCell287.Selectable = False
        Me.textBoxCell287.Size = New System.Drawing.Size(14, 21)
        newCellStyle219.Border = Border319
        newCellStyle219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle219.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell287.Style = newCellStyle219
        Me.textBoxCell287.TabIndex = 719
        'textBoxCell288
        Me.textBoxCell288.Location = New System.Drawing.Point(142, 951)
        Me.textBoxCell288.Name = "textBoxCell288"
        Me.textBoxCell288.ReadOnly = True
        Me.textBoxCell288.Selectable = False
        Me.textBoxCell288.Size = New System.Drawing.Size(14, 21)
        newCellStyle220.Border = Border320
        newCellStyle220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle220.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell288.Style = newCellStyle220
        Me.textBoxCell288.TabIndex = 720
        'textBoxCell289
        Me.textBoxCell289.Location = New System.Drawing.Point(142, 972)
        Me.textBoxCell289.Name = "textBoxCell289"
        Me.textBoxCell289.ReadOnly = True
        Me.textBoxCell289.Selectable = False
        Me.textBoxCell289.Size = New System.Drawing.Size(14, 21)
        newCellStyle221.Border = Border321
        newCellStyle221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle221.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell289.Style = newCellStyle221
        Me.textBoxCell289.TabIndex = 721
        'textBoxCell290
        Me.textBoxCell290.Location = New System.Drawing.Point(142, 993)
        Me.textBoxCell290.Name = "textBoxCell290"
        Me.textBoxCell290.ReadOnly = True
        Me.textBoxCell290.Selectable = False
        Me.textBoxCell290.Size = New System.Drawing.Size(14, 21)
        newCellStyle222.Border = Border322
        newCellStyle222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle222.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell290.Style = newCellStyle222
        Me.textBoxCell290.TabIndex = 722
        'textBoxCell291
        Me.textBoxCell291.Location = New System.Drawing.Point(142, 1014)
        Me.textBoxCell291.Name = "textBoxCell291"
        Me.textBoxCell291.ReadOnly = True
        Me.textBoxCell291.Selectable = False
        Me.textBoxCell291.Size = New System.Drawing.Size(14, 21)
        newCellStyle223.Border = Border323
        newCellStyle223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle223.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell291.Style = newCellStyle223
        Me.textBoxCell291.TabIndex = 723
        'textBoxCell292
        Me.textBoxCell292.Location = New System.Drawing.Point(142, 1035)
        Me.textBoxCell292.Name = "textBoxCell292"
        Me.textBoxCell292.ReadOnly = True
        Me.textBoxCell292.Selectable = False
        Me.textBoxCell292.Size = New System.Drawing.Size(14, 21)
        newCellStyle224.Border = Border324
        newCellStyle224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle224.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell292.Style = newCellStyle224
        Me.textBoxCell292.TabIndex = 724
        'textBoxCell293
        Me.textBoxCell293.Location = New System.Drawing.Point(142, 1056)
        Me.textBoxCell293.Name = "textBoxCell293"
        Me.textBoxCell293.ReadOnly = True
        Me.textBoxCell293.Selectable = False
        Me.textBoxCell293.Size = New System.Drawing.Size(14, 21)
        newCellStyle225.Border = Border325
        newCellStyle225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle225.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell293.Style = newCellStyle225
        Me.textBoxCell293.TabIndex = 725
        'textBoxCell294
        Me.textBoxCell294.Location = New System.Drawing.Point(142, 1077)
        Me.textBoxCell294.Name = "textBoxCell294"
        Me.textBoxCell294.ReadOnly = True
        Me.textBoxCell294.Selectable = False
        Me.textBoxCell294.Size = New System.Drawing.Size(14, 21)
        newCellStyle226.Border = Border326
        newCellStyle226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle226.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell294.Style = newCellStyle226
        Me.textBoxCell294.TabIndex = 726
        Me.textBoxCell294.Value = "a"
        'textBoxCell295
        Me.textBoxCell295.Location = New System.Drawing.Point(142, 1098)
        Me.textBoxCell295.Name = "textBoxCell295"
        Me.textBoxCell295.ReadOnly = True
        Me.textBoxCell295.Selectable = False
        Me.textBoxCell295.Size = New System.Drawing.Size(14, 21)
        newCellStyle227.Border = Border327
        newCellStyle227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle227.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell295.Style = newCellStyle227
        Me.textBoxCell295.TabIndex = 727
        'textBoxCell296
        Me.textBoxCell296.Location = New System.Drawing.Point(142, 1119)
        Me.textBoxCell296.Name = "textBoxCell296"
        Me.textBoxCell296.ReadOnly = True
        Me.textBoxCell296.Selectable = False
        Me.textBoxCell296.Size = New System.Drawing.Size(14, 21)
        newCellStyle228.Border = Border328
        newCellStyle228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        newCellStyle228.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell296.Style = newCellStyle228
        Me.textBoxCell296.TabIndex = 728
        'textBoxCell297
        Me.textBoxCell297.Location = New System.Drawing.Point(142, 1140)
        Me.textBoxCell297.Name = "textBoxCell297"
        Me.textBoxCell297.ReadOnly = True
        Me.textBoxCell297.Selectable = False
        Me.textBoxCell297.Size = New System.Drawing.Size(14, 21)
        newCellStyle229.Border = Border329
        newCellStyle229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell297.Style = newCellStyle229
        Me.textBoxCell297.TabIndex = 729
        'textBoxCell298
        Me.textBoxCell298.Location = New System.Drawing.Point(142, 1161)
        Me.textBoxCell298.Name = "textBoxCell298"
        Me.textBoxCell298.ReadOnly = True
        Me.textBoxCell298.Selectable = False
        Me.textBoxCell298.Size = New System.Drawing.Size(14, 21)
        newCellStyle230.Border = Border330
        newCellStyle230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell298.Style = newCellStyle230
        Me.textBoxCell298.TabIndex = 730
        'textBoxCell299
        Me.textBoxCell299.Location = New System.Drawing.Point(142, 1182)
        Me.textBoxCell299.Name = "textBoxCell299"
        Me.textBoxCell299.ReadOnly = True
        Me.textBoxCell299.Size = New System.Drawing.Size(14, 21)
        newCellStyle231.Border = Border331
        newCellStyle231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell299.Style = newCellStyle231
        Me.textBoxCell299.TabIndex = 731
        'textBoxCell300
        Me.textBoxCell300.Location = New System.Drawing.Point(142, 1203)
        Me.textBoxCell300.Name = "textBoxCell300"
        Me.textBoxCell300.ReadOnly = True
        Me.textBoxCell300.Size = New System.Drawing.Size(14, 21)
        Border332.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        newCellStyle232.Border = Border332
        newCellStyle232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell300.Style = newCellStyle232
        Me.textBoxCell300.TabIndex = 732
        'textBoxCell306
        Me.textBoxCell306.Location = New System.Drawing.Point(720, 1224)
        Me.textBoxCell306.Name = "textBoxCell306"
        Me.textBoxCell306.ReadOnly = True
        Me.textBoxCell306.Selectable = False
        Me.textBoxCell306.Size = New System.Drawing.Size(44, 28)
        Border333.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border333.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border333.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border333.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        newCellStyle233.Border = Border333
        newCellStyle233.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.textBoxCell306.Style = newCellStyle233
        Me.textBoxCell306.TabIndex = 738
        Me.textBoxCell306.Value = "Form"
        'textBoxCell254
        Me.textBoxCell254.Location = New System.Drawing.Point(551, 1056)
        Me.textBoxCell254.Name = "textBoxCell254"
        Me.textBoxCell254.Size = New System.Drawing.Size(82, 21)
        Border334.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border334.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border334.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border334.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle234.Border = Border334
        Me.textBoxCell254.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle234})
        Me.textBoxCell254.TabIndex = 740
        '
        'textBoxCell307
        '
        Me.textBoxCell307.Location = New System.Drawing.Point(633, 951)
        Me.textBoxCell307.Name = "textBoxCell307"
        Me.textBoxCell307.Size = New System.Drawing.Size(64, 21)
        Border335.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border335.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border335.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border335.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle235.Border = Border335
        Me.textBoxCell307.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle235})
        Me.textBoxCell307.TabIndex = 741
        '
        'textBoxCell308
        '
        Me.textBoxCell308.Location = New System.Drawing.Point(633, 993)
        Me.textBoxCell308.Name = "textBoxCell308"
        Me.textBoxCell308.Size = New System.Drawing.Size(64, 21)
        Border336.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border336.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border336.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border336.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        newCellStyle236.Border = Border336
        Me.textBoxCell308.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), newCellStyle236})
        Me.textBoxCell308.TabIndex = 742
        '
        'textBoxCell309
        '
        Me.textBoxCell309.Location = New System.Drawing.Point(633, 1014)
        Me.textBoxCell309.Name = "textBoxCell309"
        Me.textBoxCell309.Size = New System.Drawing.Size(64, 21)
    End Sub
End Class
