Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()

        'textBoxCell935
        Me.textBoxCell935.Value = "38"

        'labelCell616
        Me.labelCell616.Location = New System.Drawing.Point(697, 1367)
        Me.labelCell616.Name = "labelCell616"
        Me.labelCell616.ReadOnly = False
        Me.labelCell616.Selectable = False
        Me.labelCell616.Size = New System.Drawing.Size(23, 20)
        Dim CellStyle173 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border32.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border32.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border32.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border32.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle173.Border = Border32
        CellStyle173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell616.Style = CellStyle173
        Me.labelCell616.TabIndex = 1586
        Me.labelCell616.Value = "41"

        'labelCell617
        Me.labelCell617.Location = New System.Drawing.Point(697, 1387)
        Me.labelCell617.Name = "labelCell617"
        Me.labelCell617.ReadOnly = False
        Me.labelCell617.Selectable = False
        Me.labelCell617.Size = New System.Drawing.Size(23, 21)
        Dim CellStyle174 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border33.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border33.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border33.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border33.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle174.Border = Border33
        CellStyle174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell617.Style = CellStyle174
        Me.labelCell617.TabIndex = 1587
        Me.labelCell617.Value = "42"

        'labelCell618
        Me.labelCell618.Location = New System.Drawing.Point(697, 1408)
        Me.labelCell618.Name = "labelCell618"
        Me.labelCell618.ReadOnly = False
        Me.labelCell618.Selectable = False
        Me.labelCell618.Size = New System.Drawing.Size(23, 21)
        Dim CellStyle175 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border34.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border34.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border34.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border34.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle175.Border = Border34
        CellStyle175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell618.Style = CellStyle175
        Me.labelCell618.TabIndex = 1588
        Me.labelCell618.Value = "43"

        'labelCell619
        Me.labelCell619.Location = New System.Drawing.Point(697, 1429)
        Me.labelCell619.Name = "labelCell619"
        Me.labelCell619.ReadOnly = False
        Me.labelCell619.Selectable = False
        Me.labelCell619.Size = New System.Drawing.Size(23, 20)
        Dim CellStyle176 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border35.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border35.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border35.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border35.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle176.Border = Border35
        CellStyle176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell619.Style = CellStyle176
        Me.labelCell619.TabIndex = 1589
        Me.labelCell619.Value = "44"

        'labelCell620
        Me.labelCell620.Location = New System.Drawing.Point(697, 1449)
        Me.labelCell620.Name = "labelCell620"
        Me.labelCell620.ReadOnly = False
        Me.labelCell620.Selectable = False
        Me.labelCell620.Size = New System.Drawing.Size(23, 21)
        Dim CellStyle177 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border36.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border36.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border36.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border36.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle177.Border = Border36
        CellStyle177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell620.Style = CellStyle177
        Me.labelCell620.TabIndex = 1590
        Me.labelCell620.Value = "45"

        'labelCell621
        Me.labelCell621.Location = New System.Drawing.Point(697, 1470)
        Me.labelCell621.Name = "labelCell621"
        Me.labelCell621.ReadOnly = False
        Me.labelCell621.Selectable = False
        Me.labelCell621.Size = New System.Drawing.Size(23, 20)
        Dim CellStyle178 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border37 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border37.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border37.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border37.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border37.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle178.Border = Border37
        CellStyle178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell621.Style = CellStyle178
        Me.labelCell621.TabIndex = 1591
        Me.labelCell621.Value = "46"

        'labelCell514
        Me.labelCell514.Location = New System.Drawing.Point(697, 1635)
        Me.labelCell514.Name = "labelCell514"
        Me.labelCell514.ReadOnly = False
        Me.labelCell514.Selectable = False
        Me.labelCell514.Size = New System.Drawing.Size(22, 21)
        Dim CellStyle179 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border38 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border38.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border38.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle179.Border = Border38
        CellStyle179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell514.Style = CellStyle179
        Me.labelCell514.TabIndex = 1599
        Me.labelCell514.Value = "54"

        'labelCell515
        Me.labelCell515.Location = New System.Drawing.Point(697, 1656)
        Me.labelCell515.Name = "labelCell515"
        Me.labelCell515.ReadOnly = False
        Me.labelCell515.Selectable = False
        Me.labelCell515.Size = New System.Drawing.Size(22, 20)
        Dim CellStyle180 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border39 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border39.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border39.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle180.Border = Border39
        CellStyle180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelCell515.Style = CellStyle180
        Me.labelCell515.TabIndex = 1600
        Me.labelCell515.Value = "55"

        'textBoxCell222
        Me.textBoxCell222.Location = New System.Drawing.Point(124, 1346)
        Me.textBoxCell222.Name = "textBoxCell222"
        Me.textBoxCell222.Selectable = False
        Me.textBoxCell222.Size = New System.Drawing.Size(18, 21)
        Dim CellStyle181 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border40 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle181.Border = Border40
        CellStyle181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle181.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell222.Style = CellStyle181
        Me.textBoxCell222.TabIndex = 1622
        Me.textBoxCell222.Value = "40"

        'textBoxCell223
        Me.textBoxCell223.Location = New System.Drawing.Point(142, 1346)
        Me.textBoxCell223.Name = "textBoxCell223"
        Me.textBoxCell223.Selectable = False
        Me.textBoxCell223.Size = New System.Drawing.Size(14, 21)
        Dim CellStyle182 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border41 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle182.Border = Border41
        CellStyle182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle182.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell223.Style = CellStyle182
        Me.textBoxCell223.TabIndex = 1623

        'labelCell679
        Me.labelCell679.Location = New System.Drawing.Point(156, 1346)
        Me.labelCell679.Name = "labelCell679"
        Me.labelCell679.ReadOnly = False
        Me.labelCell679.Selectable = False
        Me.labelCell679.Size = New System.Drawing.Size(541, 21)
        Dim CellStyle183 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border42 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle183.Border = Border42
        Me.labelCell679.Style = CellStyle183
        Me.labelCell679.TabIndex = 1624
        Me.labelCell679.Value = "Itemized deductions (from Schedule A) or your standard deduction (see instructions)" & " . ."

        'textBoxCell271
        Me.textBoxCell271.Location = New System.Drawing.Point(697, 1346)
        Me.textBoxCell271.Name = "textBoxCell271"
        Me.textBoxCell271.Selectable = False
        Me.textBoxCell271.Size = New System.Drawing.Size(23, 21)
        Dim CellStyle184 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border43 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border43.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border43.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border43.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle184.Border = Border43
        CellStyle184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell271.Style = CellStyle184
        Me.textBoxCell271.TabIndex = 1636
        Me.textBoxCell271.Value = "40"

        'textBoxCell304
        Me.textBoxCell304.Location = New System.Drawing.Point(720, 1346)
        Me.textBoxCell304.Name = "textBoxCell304"
        Me.textBoxCell304.Size = New System.Drawing.Size(140, 21)
        Dim CellStyle201 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border44 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border44.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border44.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border44.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle201.Border = Border44
        Me.textBoxCell304.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle201})
        Me.textBoxCell304.TabIndex = 1637

        'textBoxCell305
        Me.textBoxCell305.Location = New System.Drawing.Point(860, 1346)
        Me.textBoxCell305.Name = "textBoxCell305"
        Me.textBoxCell305.Size = New System.Drawing.Size(77, 21)
        Dim CellStyle202 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border45 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border45.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border45.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle202.Border = Border45
        Me.textBoxCell305.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle202})
        Me.textBoxCell305.TabIndex = 1638

        'labelCell91
        Me.labelCell91.Location = New System.Drawing.Point(512, 1490)
        Me.labelCell91.Name = "labelCell91"
        Me.labelCell91.ReadOnly = False
        Me.labelCell91.Selectable = False
        Me.labelCell91.Size = New System.Drawing.Size(39, 21)
        Dim CellStyle185 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border46 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border46.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border46.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border46.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle185.Border = Border46
        CellStyle185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle185.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell91.Style = CellStyle185
        Me.labelCell91.TabIndex = 1642
        Me.labelCell91.Value = "47"

        'labelCell92
        Me.labelCell92.Location = New System.Drawing.Point(512, 1511)
        Me.labelCell92.Name = "labelCell92"
        Me.labelCell92.ReadOnly = False
        Me.labelCell92.Selectable = False
        Me.labelCell92.Size = New System.Drawing.Size(39, 21)
        Dim CellStyle186 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border47 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border47.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border47.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border47.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border47.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle186.Border = Border47
        CellStyle186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle186.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell92.Style = CellStyle186
        Me.labelCell92.TabIndex = 1643
        Me.labelCell92.Value = "48"

        'labelCell93
        Me.labelCell93.Location = New System.Drawing.Point(512, 1532)
        Me.labelCell93.Name = "labelCell93"
        Me.labelCell93.ReadOnly = False
        Me.labelCell93.Selectable = False
        Me.labelCell93.Size = New System.Drawing.Size(39, 20)
        Dim CellStyle187 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border48 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border48.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border48.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border48.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border48.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle187.Border = Border48
        CellStyle187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle187.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell93.Style = CellStyle187
        Me.labelCell93.TabIndex = 1644
        Me.labelCell93.Value = "49"

        'labelCell97
        Me.labelCell97.Location = New System.Drawing.Point(512, 1552)
        Me.labelCell97.Name = "labelCell97"
        Me.labelCell97.ReadOnly = False
        Me.labelCell97.Selectable = False
        Me.labelCell97.Size = New System.Drawing.Size(39, 21)
        Dim CellStyle188 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border49 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border49.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border49.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border49.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border49.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle188.Border = Border49
        CellStyle188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle188.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell97.Style = CellStyle188
        Me.labelCell97.TabIndex = 1645
        Me.labelCell97.Value = "50"

        'labelCell98
        Me.labelCell98.Location = New System.Drawing.Point(512, 1573)
        Me.labelCell98.Name = "labelCell98"
        Me.labelCell98.ReadOnly = False
        Me.labelCell98.Selectable = False
        Me.labelCell98.Size = New System.Drawing.Size(39, 21)
        Dim CellStyle189 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border50 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border50.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border50.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border50.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border50.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle189.Border = Border50
        CellStyle189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle189.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell98.Style = CellStyle189
        Me.labelCell98.TabIndex = 1646
        Me.labelCell98.Value = "51"

        'labelCell99
        Me.labelCell99.Location = New System.Drawing.Point(512, 1594)
        Me.labelCell99.Name = "labelCell99"
        Me.labelCell99.ReadOnly = False
        Me.labelCell99.Selectable = False
        Me.labelCell99.Size = New System.Drawing.Size(39, 20)
        Dim CellStyle190 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border51 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border51.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border51.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border51.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border51.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle190.Border = Border51
        CellStyle190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle190.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell99.Style = CellStyle190
        Me.labelCell99.TabIndex = 1647
        Me.labelCell99.Value = "52"

        'labelCell100
        Me.labelCell100.Location = New System.Drawing.Point(512, 1614)
        Me.labelCell100.Name = "labelCell100"
        Me.labelCell100.ReadOnly = False
        Me.labelCell100.Selectable = False
        Me.labelCell100.Size = New System.Drawing.Size(39, 21)
        Dim CellStyle191 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border52 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border52.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border52.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border52.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border52.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle191.Border = Border52
        CellStyle191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle191.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell100.Style = CellStyle191
        Me.labelCell100.TabIndex = 1648
        Me.labelCell100.Value = "53"

        'labelCell88
        Me.labelCell88.Location = New System.Drawing.Point(271, 1614)
        Me.labelCell88.Name = "labelCell88"
        Me.labelCell88.Selectable = False
        Me.labelCell88.Size = New System.Drawing.Size(16, 21)
        Dim CellStyle192 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border57 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle192.Border = Border57
        CellStyle192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle192.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell88.Style = CellStyle192
        Me.labelCell88.TabIndex = 1867
        Me.labelCell88.Value = "a"

        'checkBoxCell17
        Me.checkBoxCell17.Location = New System.Drawing.Point(287, 1614)
        Me.checkBoxCell17.Name = "checkBoxCell17"
        Me.checkBoxCell17.Size = New System.Drawing.Size(51, 21)
        Me.checkBoxCell17.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell17.TabIndex = 1868
        Me.checkBoxCell17.Text = "3800"

        'labelCell89
        Me.labelCell89.Location = New System.Drawing.Point(346, 1614)
        Me.labelCell89.Name = "labelCell89"
        Me.labelCell89.Selectable = False
        Me.labelCell89.Size = New System.Drawing.Size(16, 21)
        Dim CellStyle193 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border58 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle193.Border = Border58
        CellStyle193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle193.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell89.Style = CellStyle193
        Me.labelCell89.TabIndex = 1869
        Me.labelCell89.Value = "b"

        'checkBoxCell18
        Me.checkBoxCell18.Location = New System.Drawing.Point(362, 1614)
        Me.checkBoxCell18.Name = "checkBoxCell18"
        Me.checkBoxCell18.Size = New System.Drawing.Size(47, 21)
        Me.checkBoxCell18.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell18.TabIndex = 1870
        Me.checkBoxCell18.Text = "8801"

        'labelCell133
        Me.labelCell133.Location = New System.Drawing.Point(420, 1614)
        Me.labelCell133.Name = "labelCell133"
        Me.labelCell133.Selectable = False
        Me.labelCell133.Size = New System.Drawing.Size(16, 21)
        Dim CellStyle194 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border59 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle194.Border = Border59
        CellStyle194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle194.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell133.Style = CellStyle194
        Me.labelCell133.TabIndex = 1871
        Me.labelCell133.Value = "c"

        'checkBoxCell20
        Me.checkBoxCell20.Location = New System.Drawing.Point(436, 1614)
        Me.checkBoxCell20.Name = "checkBoxCell20"
        Me.checkBoxCell20.Size = New System.Drawing.Size(21, 21)
        Me.checkBoxCell20.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell20.TabIndex = 1872
        Me.checkBoxCell20.Text = ""

        'textBoxCell516
        Me.textBoxCell516.Location = New System.Drawing.Point(457, 1614)
        Me.textBoxCell516.Name = "textBoxCell516"
        Me.textBoxCell516.Size = New System.Drawing.Size(34, 21)
        Dim CellStyle203 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border60 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle203.Border = Border60
        Me.textBoxCell516.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle203})
        Me.textBoxCell516.TabIndex = 1873

        'labelCell90
        Me.labelCell90.Location = New System.Drawing.Point(156, 1429)
        Me.labelCell90.Name = "labelCell90"
        Me.labelCell90.ReadOnly = False
        Me.labelCell90.Selectable = False
        Me.labelCell90.Size = New System.Drawing.Size(234, 20)
        Dim CellStyle195 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border53 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle195.Border = Border53
        Me.labelCell90.Style = CellStyle195
        Me.labelCell90.TabIndex = 1874
        Me.labelCell90.Value = "Tax (see instructions). Check if any tax is from:"

        'labelCell114
        Me.labelCell114.Location = New System.Drawing.Point(458, 1429)
        Me.labelCell114.Name = "labelCell114"
        Me.labelCell114.Selectable = False
        Me.labelCell114.Size = New System.Drawing.Size(16, 20)
        Dim CellStyle196 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border61 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle196.Border = Border61
        CellStyle196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle196.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell114.Style = CellStyle196
        Me.labelCell114.TabIndex = 1875
        Me.labelCell114.Value = "a"

        'checkBoxCell22
        Me.checkBoxCell22.Location = New System.Drawing.Point(474, 1429)
        Me.checkBoxCell22.Name = "checkBoxCell22"
        Me.checkBoxCell22.Size = New System.Drawing.Size(92, 20)
        Dim CellStyle204 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border62 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle204.Border = Border62
        CellStyle204.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell22.Style = CellStyle204
        Me.checkBoxCell22.TabIndex = 1876
        Me.checkBoxCell22.Text = "Form(s) 8814"

        'labelCell115
        Me.labelCell115.Location = New System.Drawing.Point(586, 1429)
        Me.labelCell115.Name = "labelCell115"
        Me.labelCell115.Selectable = False
        Me.labelCell115.Size = New System.Drawing.Size(19, 20)
        Dim CellStyle197 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border63 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle197.Border = Border63
        CellStyle197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle197.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell115.Style = CellStyle197
        Me.labelCell115.TabIndex = 1877
        Me.labelCell115.Value = "b"

        'checkBoxCell23
        Me.checkBoxCell23.Location = New System.Drawing.Point(611, 1429)
        Me.checkBoxCell23.Name = "checkBoxCell23"
        Me.checkBoxCell23.Size = New System.Drawing.Size(86, 20)
        Dim CellStyle205 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border64 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        CellStyle205.Border = Border64
        CellStyle205.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell23.Style = CellStyle205
        Me.checkBoxCell23.TabIndex = 1878
        Me.checkBoxCell23.Text = "Form 4972"

        'textBoxCell251
        Me.textBoxCell251.Location = New System.Drawing.Point(1, 1675)
        Me.textBoxCell251.Name = "textBoxCell251"
        Me.textBoxCell251.Selectable = False
        Me.textBoxCell251.Size = New System.Drawing.Size(123, 105)
        Dim CellStyle198 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border54 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border54.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle198.Border = Border54
        CellStyle198.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        CellStyle198.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle198.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.textBoxCell251.Style = CellStyle198
        Me.textBoxCell251.TabIndex = 1879
        Me.textBoxCell251.Value = "Other Taxes"

        'labelCell80
        Me.labelCell80.Location = New System.Drawing.Point(124, 1675)
        Me.labelCell80.Name = "labelCell80"
        Me.labelCell80.ReadOnly = False
        Me.labelCell80.Selectable = False
        Me.labelCell80.Size = New System.Drawing.Size(17, 21)
        Dim CellStyle199 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border55 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border55.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle199.Border = Border55
        CellStyle199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle199.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell80.Style = CellStyle199
        Me.labelCell80.TabIndex = 1880
        Me.labelCell80.Value = "56"

        'labelCell94
        Me.labelCell94.Location = New System.Drawing.Point(141, 1675)
        Me.labelCell94.Name = "labelCell94"
        Me.labelCell94.ReadOnly = False
        Me.labelCell94.Selectable = False
        Me.labelCell94.Size = New System.Drawing.Size(18, 21)
        Dim CellStyle200 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border56 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Border56.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle200.Border = Border56
        CellStyle200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle200.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell94.Style = CellStyle200
        Me.labelCell94.TabIndex = 1881

        'labelCell95
        Me.labelCell95.Location = New System.Drawing.Point(159, 1675)
        Me.labelCell95.Name = "labelCell95"
        Me.labelCell95.ReadOnly = False
        Me.labelCell95.Selectable = False
        Me.labelCell95.Size = New System.Drawing.Size(538, 21)

    End Sub
End Class
