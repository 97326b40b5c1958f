Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim CellStyle763 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border214 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle764 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border215 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle765 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border216 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle766 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border217 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle767 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border218 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle768 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border219 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle769 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border220 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle770 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border221 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle771 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border222 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle772 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border223 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle773 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border224 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle774 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border225 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle775 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border226 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle776 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border227 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle777 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border228 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle778 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border229 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle779 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border230 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle780 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border231 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle781 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border232 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle782 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border233 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle783 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border234 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle784 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border235 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle785 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border236 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle786 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border237 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle787 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border238 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle788 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border239 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle789 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border240 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle790 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border241 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle791 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border242 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle792 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border243 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle793 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border244 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle794 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border245 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle795 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border246 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle796 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border247 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle797 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border248 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle798 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border249 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle799 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border250 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()

        Border214.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle763.Border = Border214
        labelCell95.Style = CellStyle763
        labelCell95.TabIndex = 1882
        labelCell95.Value = "Self-employment tax. Attach Schedule SE . . . . . . . . . . . . . . ."
        '
        'labelCell145
        '
        Me.labelCell145.Location = New System.Drawing.Point(697, 1675)
        Me.labelCell145.Name = "labelCell145"
        Me.labelCell145.ReadOnly = False
        Me.labelCell145.Selectable = False
        Me.labelCell145.Size = New System.Drawing.Size(22, 21)
        Border215.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border215.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border215.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle764.Border = Border215
        CellStyle764.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        labelCell145.Style = CellStyle764
        labelCell145.TabIndex = 1888
        labelCell145.Value = "56"
        '
        'textBoxCell263
        '
        Me.textBoxCell263.Location = New System.Drawing.Point(719, 1675)
        Me.textBoxCell263.Name = "textBoxCell263"
        Me.textBoxCell263.Size = New System.Drawing.Size(141, 21)
        Border216.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border216.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border216.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle765.Border = Border216
        Me.textBoxCell263.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle765})
        Me.textBoxCell263.TabIndex = 1889
        '
        'labelCell107
        '
        Me.labelCell107.Location = New System.Drawing.Point(124, 1696)
        Me.labelCell107.Name = "labelCell107"
        Me.labelCell107.ReadOnly = False
        Me.labelCell107.Selectable = False
        Me.labelCell107.Size = New System.Drawing.Size(17, 21)
        CellStyle766.Border = Border217
        CellStyle766.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle766.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell107.Style = CellStyle766
        labelCell107.TabIndex = 1891
        labelCell107.Value = "57"
        '=========================== PAGE2_ROW52
        '
        'labelCell108
        '
        Me.labelCell108.Location = New System.Drawing.Point(141, 1696)
        Me.labelCell108.Name = "labelCell108"
        Me.labelCell108.ReadOnly = False
        Me.labelCell108.Selectable = False
        Me.labelCell108.Size = New System.Drawing.Size(18, 21)
        CellStyle767.Border = Border218
        CellStyle767.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle767.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell108.Style = CellStyle767
        labelCell108.TabIndex = 1892
        '
        'labelCell109
        '
        Me.labelCell109.Location = New System.Drawing.Point(159, 1696)
        Me.labelCell109.Name = "labelCell109"
        Me.labelCell109.ReadOnly = False
        Me.labelCell109.Selectable = False
        Me.labelCell109.Size = New System.Drawing.Size(538, 21)
        CellStyle768.Border = Border219
        labelCell109.Style = CellStyle768
        labelCell109.TabIndex = 1893
        labelCell109.Value = "Unreported social security and Medicare tax from Form:"
        '
        'labelCell146
        '
        Me.labelCell146.Location = New System.Drawing.Point(697, 1696)
        Me.labelCell146.Name = "labelCell146"
        Me.labelCell146.ReadOnly = False
        Me.labelCell146.Selectable = False
        Me.labelCell146.Size = New System.Drawing.Size(22, 21)
        Border220.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border220.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle769.Border = Border220
        CellStyle769.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        labelCell146.Style = CellStyle769
        labelCell146.TabIndex = 1899
        labelCell146.Value = "57"
        '
        'textBoxCell264
        '
        Me.textBoxCell264.Location = New System.Drawing.Point(719, 1696)
        Me.textBoxCell264.Name = "textBoxCell264"
        Me.textBoxCell264.Size = New System.Drawing.Size(141, 21)
        Border221.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border221.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle770.Border = Border221
        Me.textBoxCell264.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle770})
        Me.textBoxCell264.TabIndex = 1900
        '
        'labelCell117
        '
        Me.labelCell117.Location = New System.Drawing.Point(124, 1717)
        Me.labelCell117.Name = "labelCell117"
        Me.labelCell117.ReadOnly = False
        Me.labelCell117.Selectable = False
        Me.labelCell117.Size = New System.Drawing.Size(17, 21)
        CellStyle771.Border = Border222
        CellStyle771.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle771.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell117.Style = CellStyle771
        labelCell117.TabIndex = 1902
        labelCell117.Value = "58"
        '=========================== PAGE2_ROW53
        '
        'labelCell118
        '
        Me.labelCell118.Location = New System.Drawing.Point(141, 1717)
        Me.labelCell118.Name = "labelCell118"
        Me.labelCell118.ReadOnly = False
        Me.labelCell118.Selectable = False
        Me.labelCell118.Size = New System.Drawing.Size(18, 21)
        CellStyle772.Border = Border223
        CellStyle772.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle772.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell118.Style = CellStyle772
        labelCell118.TabIndex = 1903
        '
        'labelCell147
        '
        Me.labelCell147.Location = New System.Drawing.Point(697, 1717)
        Me.labelCell147.Name = "labelCell147"
        Me.labelCell147.ReadOnly = False
        Me.labelCell147.Selectable = False
        Me.labelCell147.Size = New System.Drawing.Size(22, 21)
        Border224.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border224.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle773.Border = Border224
        CellStyle773.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        labelCell147.Style = CellStyle773
        labelCell147.TabIndex = 1910
        labelCell147.Value = "58"
        '
        'textBoxCell275
        '
        Me.textBoxCell275.Location = New System.Drawing.Point(719, 1717)
        Me.textBoxCell275.Name = "textBoxCell275"
        Me.textBoxCell275.Size = New System.Drawing.Size(141, 21)
        Border225.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border225.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle774.Border = Border225
        Me.textBoxCell275.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle774})
        Me.textBoxCell275.TabIndex = 1911
        '
        'labelCell126
        '
        Me.labelCell126.Location = New System.Drawing.Point(124, 1738)
        Me.labelCell126.Name = "labelCell126"
        Me.labelCell126.ReadOnly = False
        Me.labelCell126.Selectable = False
        Me.labelCell126.Size = New System.Drawing.Size(17, 21)
        CellStyle775.Border = Border226
        CellStyle775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle775.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell126.Style = CellStyle775
        labelCell126.TabIndex = 1913
        labelCell126.Value = "59"
        '=========================== PAGE2_ROW54
        '
        'labelCell127
        '
        Me.labelCell127.Location = New System.Drawing.Point(141, 1738)
        Me.labelCell127.Name = "labelCell127"
        Me.labelCell127.ReadOnly = False
        Me.labelCell127.Selectable = False
        Me.labelCell127.Size = New System.Drawing.Size(18, 21)
        CellStyle776.Border = Border227
        CellStyle776.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle776.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell127.Style = CellStyle776
        labelCell127.TabIndex = 1914
        '
        'labelCell148
        '
        Me.labelCell148.Location = New System.Drawing.Point(697, 1738)
        Me.labelCell148.Name = "labelCell148"
        Me.labelCell148.ReadOnly = False
        Me.labelCell148.Selectable = False
        Me.labelCell148.Size = New System.Drawing.Size(22, 21)
        Border228.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border228.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle777.Border = Border228
        CellStyle777.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        labelCell148.Style = CellStyle777
        labelCell148.TabIndex = 1921
        labelCell148.Value = "59"
        '
        'textBoxCell278
        '
        Me.textBoxCell278.Location = New System.Drawing.Point(719, 1738)
        Me.textBoxCell278.Name = "textBoxCell278"
        Me.textBoxCell278.Size = New System.Drawing.Size(141, 21)
        Border229.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border229.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle778.Border = Border229
        Me.textBoxCell278.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle778})
        Me.textBoxCell278.TabIndex = 1922
        '
        'labelCell136
        '
        Me.labelCell136.Location = New System.Drawing.Point(124, 1759)
        Me.labelCell136.Name = "labelCell136"
        Me.labelCell136.ReadOnly = False
        Me.labelCell136.Selectable = False
        Me.labelCell136.Size = New System.Drawing.Size(17, 21)
        CellStyle779.Border = Border230
        CellStyle779.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle779.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell136.Style = CellStyle779
        labelCell136.TabIndex = 1924
        labelCell136.Value = "60"
        '=========================== PAGE2_ROW55
        '
        'labelCell137
        '
        Me.labelCell137.Location = New System.Drawing.Point(141, 1759)
        Me.labelCell137.Name = "labelCell137"
        Me.labelCell137.ReadOnly = False
        Me.labelCell137.Selectable = False
        Me.labelCell137.Size = New System.Drawing.Size(18, 21)
        CellStyle780.Border = Border231
        CellStyle780.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle780.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        labelCell137.Style = CellStyle780
        labelCell137.TabIndex = 1925
        '
        'labelCell149
        '
        Me.labelCell149.Location = New System.Drawing.Point(697, 1759)
        Me.labelCell149.Name = "labelCell149"
        Me.labelCell149.ReadOnly = False
        Me.labelCell149.Selectable = False
        Me.labelCell149.Size = New System.Drawing.Size(22, 21)
        Border232.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border232.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle781.Border = Border232
        CellStyle781.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        labelCell149.Style = CellStyle781
        labelCell149.TabIndex = 1932
        labelCell149.Value = "60"
        '
        'textBoxCell303
        '
        Me.textBoxCell303.Location = New System.Drawing.Point(719, 1759)
        Me.textBoxCell303.Name = "textBoxCell303"
        Me.textBoxCell303.Size = New System.Drawing.Size(141, 21)
        Border233.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border233.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle782.Border = Border233
        Me.textBoxCell303.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle782})
        Me.textBoxCell303.TabIndex = 1933
        '
        'textBoxCell315
        '
        Me.textBoxCell315.Location = New System.Drawing.Point(860, 1675)
        Me.textBoxCell315.Name = "textBoxCell315"
        Me.textBoxCell315.Size = New System.Drawing.Size(75, 21)
        Border234.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border234.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border234.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle783.Border = Border234
        Me.textBoxCell315.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle783})
        Me.textBoxCell315.TabIndex = 1934
        '
        'textBoxCell317
        '
        Me.textBoxCell317.Location = New System.Drawing.Point(860, 1696)
        Me.textBoxCell317.Name = "textBoxCell317"
        Me.textBoxCell317.Size = New System.Drawing.Size(75, 21)
        Border235.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border235.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle784.Border = Border235
        Me.textBoxCell317.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle784})
        Me.textBoxCell317.TabIndex = 1935
        '
        'textBoxCell318
        '
        Me.textBoxCell318.Location = New System.Drawing.Point(860, 1717)
        Me.textBoxCell318.Name = "textBoxCell318"
        Me.textBoxCell318.Size = New System.Drawing.Size(75, 21)
        Border236.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border236.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle785.Border = Border236
        Me.textBoxCell318.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle785})
        Me.textBoxCell318.TabIndex = 1936
        '
        'textBoxCell321
        '
        Me.textBoxCell321.Location = New System.Drawing.Point(860, 1738)
        Me.textBoxCell321.Name = "textBoxCell321"
        Me.textBoxCell321.Size = New System.Drawing.Size(75, 21)
        Border237.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border237.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle786.Border = Border237
        Me.textBoxCell321.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle786})
        Me.textBoxCell321.TabIndex = 1937
        '
        'textBoxCell323
        '
        Me.textBoxCell323.Location = New System.Drawing.Point(860, 1759)
        Me.textBoxCell323.Name = "textBoxCell323"
        Me.textBoxCell323.Size = New System.Drawing.Size(75, 21)
        Border238.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border238.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle787.Border = Border238
        Me.textBoxCell323.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle787})
        Me.textBoxCell323.TabIndex = 1938
        '
        'textBoxCell319
        '
        Me.textBoxCell319.Location = New System.Drawing.Point(1, 1780)
        Me.textBoxCell319.Name = "textBoxCell319"
        Me.textBoxCell319.Selectable = False
        Me.textBoxCell319.Size = New System.Drawing.Size(123, 273)
        Border239.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle788.Border = Border239
        CellStyle788.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        CellStyle788.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.textBoxCell319.Style = CellStyle788
        Me.textBoxCell319.TabIndex = 1939
        Me.textBoxCell319.Value = "Payments"
        '
        'textBoxCell322
        '
        Me.textBoxCell322.Location = New System.Drawing.Point(124, 1780)
        Me.textBoxCell322.Name = "textBoxCell322"
        Me.textBoxCell322.Selectable = False
        Me.textBoxCell322.Size = New System.Drawing.Size(17, 21)
        Border240.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle789.Border = Border240
        CellStyle789.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle789.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell322.Style = CellStyle789
        Me.textBoxCell322.TabIndex = 1940
        Me.textBoxCell322.Value = "61"
        '
        'textBoxCell324
        '
        Me.textBoxCell324.Location = New System.Drawing.Point(141, 1780)
        Me.textBoxCell324.Name = "textBoxCell324"
        Me.textBoxCell324.Selectable = False
        Me.textBoxCell324.Size = New System.Drawing.Size(18, 21)
        Border241.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle790.Border = Border241
        CellStyle790.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell324.Style = CellStyle790
        Me.textBoxCell324.TabIndex = 1941
        '
        'textBoxCell325
        '
        Me.textBoxCell325.Location = New System.Drawing.Point(159, 1780)
        Me.textBoxCell325.Name = "textBoxCell325"
        Me.textBoxCell325.Selectable = False
        Me.textBoxCell325.Size = New System.Drawing.Size(353, 21)
        Border242.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle791.Border = Border242
        Me.textBoxCell325.Style = CellStyle791
        Me.textBoxCell325.TabIndex = 1942
        Me.textBoxCell325.Value = "Federal income tax withheld from Forms W-2 and 1099 . ."
        '
        'textBoxCell326
        '
        Me.textBoxCell326.Location = New System.Drawing.Point(512, 1780)
        Me.textBoxCell326.Name = "textBoxCell326"
        Me.textBoxCell326.Selectable = False
        Me.textBoxCell326.Size = New System.Drawing.Size(39, 21)
        Border243.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border243.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border243.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle792.Border = Border243
        CellStyle792.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle792.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell326.Style = CellStyle792
        Me.textBoxCell326.TabIndex = 1943
        Me.textBoxCell326.Value = "61"
        '
        'textBoxCell327
        '
        Me.textBoxCell327.Location = New System.Drawing.Point(551, 1780)
        Me.textBoxCell327.Name = "textBoxCell327"
        Me.textBoxCell327.Size = New System.Drawing.Size(82, 21)
        Border244.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border244.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border244.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle793.Border = Border244
        Me.textBoxCell327.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle793})
        Me.textBoxCell327.TabIndex = 1944
        '
        'textBoxCell328
        '
        Me.textBoxCell328.Location = New System.Drawing.Point(633, 1780)
        Me.textBoxCell328.Name = "textBoxCell328"
        Me.textBoxCell328.Size = New System.Drawing.Size(64, 21)
        Border245.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border245.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border245.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle794.Border = Border245
        Me.textBoxCell328.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle794})
        Me.textBoxCell328.TabIndex = 1945
        '
        'textBoxCell341
        '
        Me.textBoxCell341.Location = New System.Drawing.Point(124, 1801)
        Me.textBoxCell341.Name = "textBoxCell341"
        Me.textBoxCell341.Selectable = False
        Me.textBoxCell341.Size = New System.Drawing.Size(17, 21)
        CellStyle795.Border = Border246
        CellStyle795.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle795.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell341.Style = CellStyle795
        Me.textBoxCell341.TabIndex = 1951
        Me.textBoxCell341.Value = "62"
        '
        'textBoxCell342
        '
        Me.textBoxCell342.Location = New System.Drawing.Point(141, 1801)
        Me.textBoxCell342.Name = "textBoxCell342"
        Me.textBoxCell342.Selectable = False
        Me.textBoxCell342.Size = New System.Drawing.Size(18, 21)
        CellStyle796.Border = Border247
        CellStyle796.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell342.Style = CellStyle796
        Me.textBoxCell342.TabIndex = 1952
        '
        'textBoxCell343
        '
        Me.textBoxCell343.Location = New System.Drawing.Point(159, 1801)
        Me.textBoxCell343.Name = "textBoxCell343"
        Me.textBoxCell343.Selectable = False
        Me.textBoxCell343.Size = New System.Drawing.Size(353, 21)
        CellStyle797.Border = Border248
        Me.textBoxCell343.Style = CellStyle797
        Me.textBoxCell343.TabIndex = 1953
        Me.textBoxCell343.Value = "2010 estimated tax payments and amount applied from 2009 return"
        '
        'textBoxCell344
        '
        Me.textBoxCell344.Location = New System.Drawing.Point(512, 1801)
        Me.textBoxCell344.Name = "textBoxCell344"
        Me.textBoxCell344.Selectable = False
        Me.textBoxCell344.Size = New System.Drawing.Size(39, 21)
        Border249.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border249.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle798.Border = Border249
        CellStyle798.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle798.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell344.Style = CellStyle798
        Me.textBoxCell344.TabIndex = 1954
        Me.textBoxCell344.Value = "62"
        '
        'textBoxCell346
        '
        Me.textBoxCell346.Location = New System.Drawing.Point(551, 1801)
        Me.textBoxCell346.Name = "textBoxCell346"
        Me.textBoxCell346.Size = New System.Drawing.Size(82, 21)
        Border250.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border250.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle799.Border = Border250
        Me.textBoxCell346.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle799})
        Me.textBoxCell346.TabIndex = 1955
        '
        'textBoxCell348
        '
        Me.textBoxCell348.Location = New System.Drawing.Point(633, 1801)
        Me.textBoxCell348.Name = "textBoxCell348"
        Me.textBoxCell348.Size = New System.Drawing.Size(64, 21)
    End Sub

End Class
