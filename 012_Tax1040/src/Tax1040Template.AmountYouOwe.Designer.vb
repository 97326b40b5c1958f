Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template
    
    '''<summary>
    '''コンポーネントを初期化します。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim cellStyle356 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border128 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle357 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border129 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle358 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border130 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle359 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border131 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle360 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border132 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle361 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border133 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle362 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border134 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle363 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border135 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle364 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border136 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle365 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border137 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle366 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border138 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle367 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border139 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle368 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border140 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle369 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border141 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle370 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border142 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle371 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border143 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle372 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border144 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle373 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border145 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle374 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border146 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle375 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border147 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle376 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border148 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle377 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle378 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border149 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle379 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border150 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle380 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border151 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle381 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border152 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle382 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border153 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle383 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border154 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle384 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border155 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle385 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border156 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle386 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle387 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border157 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle388 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border158 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle389 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border159 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle390 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border160 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle391 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border161 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle392 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border162 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle393 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border163 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellStyle394 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border164 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        '
        'textBoxCell481
        '
        Me.textBoxCell481.Location = New System.Drawing.Point(160, 2116)
        Me.textBoxCell481.Name = "textBoxCell481"
        Me.textBoxCell481.Selectable = false
        Me.textBoxCell481.Size = New System.Drawing.Size(94, 21)
        cellStyle356.Border = border128
        Me.textBoxCell481.Style = cellStyle356
        Me.textBoxCell481.TabIndex = 2146
        Me.textBoxCell481.Value = "Account number"
        '
        'textBoxCell485
        '
        Me.textBoxCell485.Location = New System.Drawing.Point(124, 2137)
        Me.textBoxCell485.Name = "textBoxCell485"
        Me.textBoxCell485.Selectable = false
        Me.textBoxCell485.Size = New System.Drawing.Size(17, 21)
        cellStyle357.Border = border129
        cellStyle357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        cellStyle357.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell485.Style = cellStyle357
        Me.textBoxCell485.TabIndex = 2150
        Me.textBoxCell485.Value = "75"
        '
        'textBoxCell486
        '
        Me.textBoxCell486.Location = New System.Drawing.Point(141, 2137)
        Me.textBoxCell486.Name = "textBoxCell486"
        Me.textBoxCell486.Selectable = false
        Me.textBoxCell486.Size = New System.Drawing.Size(19, 21)
        cellStyle358.Border = border130
        cellStyle358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell486.Style = cellStyle358
        Me.textBoxCell486.TabIndex = 2151
        '
        'textBoxCell487
        '
        Me.textBoxCell487.Location = New System.Drawing.Point(160, 2137)
        Me.textBoxCell487.Name = "textBoxCell487"
        Me.textBoxCell487.Selectable = false
        Me.textBoxCell487.Size = New System.Drawing.Size(537, 21)
        cellStyle359.Border = border131
        Me.textBoxCell487.Style = cellStyle359
        Me.textBoxCell487.TabIndex = 2152
        Me.textBoxCell487.Value = "Amount of line 73 you want applied to your 2011 estimated tax"
        '
        'textBoxCell556
        '
        Me.textBoxCell556.Location = New System.Drawing.Point(720, 2053)
        Me.textBoxCell556.Name = "textBoxCell556"
        Me.textBoxCell556.Selectable = false
        Me.textBoxCell556.Size = New System.Drawing.Size(140, 21)
        border132.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border132.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border132.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        cellStyle360.Border = border132
        Me.textBoxCell556.Style = cellStyle360
        Me.textBoxCell556.TabIndex = 2201
        '
        'textBoxCell569
        '
        Me.textBoxCell569.Location = New System.Drawing.Point(720, 2074)
        Me.textBoxCell569.Name = "textBoxCell569"
        Me.textBoxCell569.Selectable = false
        Me.textBoxCell569.Size = New System.Drawing.Size(140, 21)
        border133.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border133.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle361.Border = border133
        Me.textBoxCell569.Style = cellStyle361
        Me.textBoxCell569.TabIndex = 2215
        '
        'textBoxCell570
        '
        Me.textBoxCell570.Location = New System.Drawing.Point(720, 2095)
        Me.textBoxCell570.Name = "textBoxCell570"
        Me.textBoxCell570.Selectable = false
        Me.textBoxCell570.Size = New System.Drawing.Size(140, 21)
        border134.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border134.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle362.Border = border134
        Me.textBoxCell570.Style = cellStyle362
        Me.textBoxCell570.TabIndex = 2216
        '
        'textBoxCell571
        '
        Me.textBoxCell571.Location = New System.Drawing.Point(720, 2116)
        Me.textBoxCell571.Name = "textBoxCell571"
        Me.textBoxCell571.Selectable = false
        Me.textBoxCell571.Size = New System.Drawing.Size(140, 21)
        border135.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border135.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle363.Border = border135
        Me.textBoxCell571.Style = cellStyle363
        Me.textBoxCell571.TabIndex = 2217
        '
        'textBoxCell572
        '
        Me.textBoxCell572.Location = New System.Drawing.Point(720, 2137)
        Me.textBoxCell572.Name = "textBoxCell572"
        Me.textBoxCell572.Selectable = false
        Me.textBoxCell572.Size = New System.Drawing.Size(140, 21)
        border136.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border136.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle364.Border = border136
        Me.textBoxCell572.Style = cellStyle364
        Me.textBoxCell572.TabIndex = 2218
        '
        'textBoxCell581
        '
        Me.textBoxCell581.Location = New System.Drawing.Point(860, 2053)
        Me.textBoxCell581.Name = "textBoxCell581"
        Me.textBoxCell581.Selectable = false
        Me.textBoxCell581.Size = New System.Drawing.Size(79, 21)
        border137.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border137.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border137.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        cellStyle365.Border = border137
        Me.textBoxCell581.Style = cellStyle365
        Me.textBoxCell581.TabIndex = 2227
        '
        'textBoxCell582
        '
        Me.textBoxCell582.Location = New System.Drawing.Point(860, 2074)
        Me.textBoxCell582.Name = "textBoxCell582"
        Me.textBoxCell582.Selectable = false
        Me.textBoxCell582.Size = New System.Drawing.Size(79, 21)
        border138.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border138.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle366.Border = border138
        Me.textBoxCell582.Style = cellStyle366
        Me.textBoxCell582.TabIndex = 2228
        '
        'textBoxCell583
        '
        Me.textBoxCell583.Location = New System.Drawing.Point(860, 2095)
        Me.textBoxCell583.Name = "textBoxCell583"
        Me.textBoxCell583.Selectable = false
        Me.textBoxCell583.Size = New System.Drawing.Size(79, 21)
        border139.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border139.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle367.Border = border139
        Me.textBoxCell583.Style = cellStyle367
        Me.textBoxCell583.TabIndex = 2229
        '
        'textBoxCell584
        '
        Me.textBoxCell584.Location = New System.Drawing.Point(860, 2116)
        Me.textBoxCell584.Name = "textBoxCell584"
        Me.textBoxCell584.Selectable = false
        Me.textBoxCell584.Size = New System.Drawing.Size(79, 21)
        border140.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border140.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle368.Border = border140
        Me.textBoxCell584.Style = cellStyle368
        Me.textBoxCell584.TabIndex = 2230
        '
        'textBoxCell585
        '
        Me.textBoxCell585.Location = New System.Drawing.Point(860, 2137)
        Me.textBoxCell585.Name = "textBoxCell585"
        Me.textBoxCell585.Selectable = false
        Me.textBoxCell585.Size = New System.Drawing.Size(79, 21)
        border141.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border141.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle369.Border = border141
        Me.textBoxCell585.Style = cellStyle369
        Me.textBoxCell585.TabIndex = 2231
        '
        'textBoxCell335
        '
        Me.textBoxCell335.Location = New System.Drawing.Point(1, 2095)
        Me.textBoxCell335.Name = "textBoxCell335"
        Me.textBoxCell335.Selectable = false
        Me.textBoxCell335.Size = New System.Drawing.Size(123, 63)
        cellStyle370.Border = border142
        cellStyle370.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        cellStyle370.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.textBoxCell335.Style = cellStyle370
        Me.textBoxCell335.TabIndex = 2232
        Me.textBoxCell335.Value = "Direct deposit?  See instructions."
        '
        'textBoxCell350
        '
        Me.textBoxCell350.Location = New System.Drawing.Point(511, 1864)
        Me.textBoxCell350.Name = "textBoxCell350"
        Me.textBoxCell350.Selectable = false
        Me.textBoxCell350.Size = New System.Drawing.Size(40, 21)
        border143.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border143.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle371.Border = border143
        Me.textBoxCell350.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), cellStyle371})
        Me.textBoxCell350.TabIndex = 2233
        '
        'labelCell103
        '
        Me.labelCell103.Location = New System.Drawing.Point(317, 2011)
        Me.labelCell103.Name = "labelCell103"
        Me.labelCell103.Selectable = false
        Me.labelCell103.Size = New System.Drawing.Size(16, 21)
        cellStyle372.Border = border144
        cellStyle372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cellStyle372.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell103.Style = cellStyle372
        Me.labelCell103.TabIndex = 2236
        Me.labelCell103.Value = "b"
        '
        'checkBoxCell26
        '
        Me.checkBoxCell26.Location = New System.Drawing.Point(333, 2011)
        Me.checkBoxCell26.Name = "checkBoxCell26"
        Me.checkBoxCell26.Size = New System.Drawing.Size(47, 21)
        Me.checkBoxCell26.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell26.TabIndex = 2237
        Me.checkBoxCell26.Text = "8839"
        '
        'labelCell104
        '
        Me.labelCell104.Location = New System.Drawing.Point(385, 2011)
        Me.labelCell104.Name = "labelCell104"
        Me.labelCell104.Selectable = false
        Me.labelCell104.Size = New System.Drawing.Size(16, 21)
        cellStyle373.Border = border145
        cellStyle373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cellStyle373.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell104.Style = cellStyle373
        Me.labelCell104.TabIndex = 2238
        Me.labelCell104.Value = "c"
        '
        'checkBoxCell27
        '
        Me.checkBoxCell27.Location = New System.Drawing.Point(401, 2011)
        Me.checkBoxCell27.Name = "checkBoxCell27"
        Me.checkBoxCell27.Size = New System.Drawing.Size(51, 21)
        Me.checkBoxCell27.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell27.TabIndex = 2239
        Me.checkBoxCell27.Text = "8801"
        '
        'labelCell106
        '
        Me.labelCell106.Location = New System.Drawing.Point(452, 2011)
        Me.labelCell106.Name = "labelCell106"
        Me.labelCell106.Selectable = false
        Me.labelCell106.Size = New System.Drawing.Size(16, 21)
        cellStyle374.Border = border146
        cellStyle374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cellStyle374.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell106.Style = cellStyle374
        Me.labelCell106.TabIndex = 2240
        Me.labelCell106.Value = "d"
        '
        'checkBoxCell28
        '
        Me.checkBoxCell28.Location = New System.Drawing.Point(462, 2011)
        Me.checkBoxCell28.Name = "checkBoxCell28"
        Me.checkBoxCell28.Size = New System.Drawing.Size(49, 21)
        Me.checkBoxCell28.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell28.TabIndex = 2241
        Me.checkBoxCell28.Text = "8885"
        '
        'maskedTextBoxCell1
        '
        Me.maskedTextBoxCell1.Location = New System.Drawing.Point(254, 2095)
        Me.maskedTextBoxCell1.Mask = "000000000"
        Me.maskedTextBoxCell1.Name = "maskedTextBoxCell1"
        Me.maskedTextBoxCell1.Size = New System.Drawing.Size(185, 21)
        cellStyle375.Border = border147
        cellStyle375.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        cellStyle375.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomCenter
        Me.maskedTextBoxCell1.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle375})
        Me.maskedTextBoxCell1.TabIndex = 2242
        '
        'maskedTextBoxCell2
        '
        Me.maskedTextBoxCell2.Location = New System.Drawing.Point(254, 2116)
        Me.maskedTextBoxCell2.Mask = "00000000000000000"
        Me.maskedTextBoxCell2.Name = "maskedTextBoxCell2"
        Me.maskedTextBoxCell2.Selectable = true
        Me.maskedTextBoxCell2.Size = New System.Drawing.Size(443, 21)
        cellStyle376.Border = border148
        cellStyle376.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        cellStyle376.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomCenter
        Me.maskedTextBoxCell2.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle376})
        Me.maskedTextBoxCell2.TabIndex = 2243
        '
        'checkBoxCell29
        '
        Me.checkBoxCell29.Location = New System.Drawing.Point(532, 2095)
        Me.checkBoxCell29.Name = "checkBoxCell29"
        Me.checkBoxCell29.Size = New System.Drawing.Size(60, 21)
        Me.checkBoxCell29.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell29.TabIndex = 2244
        Me.checkBoxCell29.Text = "Checking"
        '
        'checkBoxCell30
        '
        Me.checkBoxCell30.Location = New System.Drawing.Point(618, 2095)
        Me.checkBoxCell30.Name = "checkBoxCell30"
        Me.checkBoxCell30.Size = New System.Drawing.Size(78, 21)
        Me.checkBoxCell30.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell30.TabIndex = 2245
        Me.checkBoxCell30.Text = "Savings"
        '
        'labelCell110
        '
        Me.labelCell110.Location = New System.Drawing.Point(462, 2095)
        Me.labelCell110.Name = "labelCell110"
        Me.labelCell110.ReadOnly = false
        Me.labelCell110.Selectable = false
        Me.labelCell110.Size = New System.Drawing.Size(10, 21)
        cellStyle377.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        cellStyle377.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell110.Style = cellStyle377
        Me.labelCell110.TabIndex = 2246
        Me.labelCell110.Value = CStr(ChrW(&HF034))
        '
        'labelCell111
        '
        Me.labelCell111.Location = New System.Drawing.Point(472, 2095)
        Me.labelCell111.Name = "labelCell111"
        Me.labelCell111.Selectable = false
        Me.labelCell111.Size = New System.Drawing.Size(12, 21)
        cellStyle378.Border = border149
        cellStyle378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cellStyle378.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell111.Style = cellStyle378
        Me.labelCell111.TabIndex = 2247
        Me.labelCell111.Value = "c"
        '
        'labelCell112
        '
        Me.labelCell112.Location = New System.Drawing.Point(484, 2095)
        Me.labelCell112.Name = "labelCell112"
        Me.labelCell112.Selectable = false
        Me.labelCell112.Size = New System.Drawing.Size(35, 21)
        cellStyle379.Border = border150
        cellStyle379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        cellStyle379.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell112.Style = cellStyle379
        Me.labelCell112.TabIndex = 2248
        Me.labelCell112.Value = " Type:"
        '
        'labelCell113
        '
        Me.labelCell113.Location = New System.Drawing.Point(131, 2116)
        Me.labelCell113.Name = "labelCell113"
        Me.labelCell113.ReadOnly = false
        Me.labelCell113.Selectable = false
        Me.labelCell113.Size = New System.Drawing.Size(10, 21)
        cellStyle380.Border = border151
        cellStyle380.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        cellStyle380.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell113.Style = cellStyle380
        Me.labelCell113.TabIndex = 2249
        Me.labelCell113.Value = CStr(ChrW(&HF034))
        '
        'labelCell116
        '
        Me.labelCell116.Location = New System.Drawing.Point(131, 2095)
        Me.labelCell116.Name = "labelCell116"
        Me.labelCell116.ReadOnly = false
        Me.labelCell116.Selectable = false
        Me.labelCell116.Size = New System.Drawing.Size(10, 21)
        cellStyle381.Border = border152
        cellStyle381.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        cellStyle381.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell116.Style = cellStyle381
        Me.labelCell116.TabIndex = 2250
        Me.labelCell116.Value = CStr(ChrW(&HF034))
        '
        'textBoxCell353
        '
        Me.textBoxCell353.Location = New System.Drawing.Point(697, 2053)
        Me.textBoxCell353.Name = "textBoxCell353"
        Me.textBoxCell353.Selectable = false
        Me.textBoxCell353.Size = New System.Drawing.Size(23, 21)
        border153.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border153.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border153.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        cellStyle382.Border = border153
        cellStyle382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        cellStyle382.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell353.Style = cellStyle382
        Me.textBoxCell353.TabIndex = 2251
        Me.textBoxCell353.Value = "73"
        '
        'textBoxCell354
        '
        Me.textBoxCell354.Location = New System.Drawing.Point(697, 2074)
        Me.textBoxCell354.Name = "textBoxCell354"
        Me.textBoxCell354.Selectable = false
        Me.textBoxCell354.Size = New System.Drawing.Size(23, 21)
        border154.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border154.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle383.Border = border154
        cellStyle383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        cellStyle383.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell354.Style = cellStyle383
        Me.textBoxCell354.TabIndex = 2252
        Me.textBoxCell354.Value = "74"
        '
        'textBoxCell356
        '
        Me.textBoxCell356.Location = New System.Drawing.Point(551, 2137)
        Me.textBoxCell356.Name = "textBoxCell356"
        Me.textBoxCell356.Size = New System.Drawing.Size(82, 21)
        border155.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border155.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle384.Border = border155
        Me.textBoxCell356.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle384})
        Me.textBoxCell356.TabIndex = 2255
        '
        'textBoxCell363
        '
        Me.textBoxCell363.Location = New System.Drawing.Point(633, 2137)
        Me.textBoxCell363.Name = "textBoxCell363"
        Me.textBoxCell363.Size = New System.Drawing.Size(64, 21)
        border156.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border156.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle385.Border = border156
        Me.textBoxCell363.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle385})
        Me.textBoxCell363.TabIndex = 2256
        '
        'labelCell121
        '
        Me.labelCell121.Location = New System.Drawing.Point(498, 2137)
        Me.labelCell121.Name = "labelCell121"
        Me.labelCell121.ReadOnly = false
        Me.labelCell121.Selectable = false
        Me.labelCell121.Size = New System.Drawing.Size(14, 21)
        cellStyle386.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        cellStyle386.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell121.Style = cellStyle386
        Me.labelCell121.TabIndex = 2257
        Me.labelCell121.Value = CStr(ChrW(&HF034))
        '
        'textBoxCell364
        '
        Me.textBoxCell364.Location = New System.Drawing.Point(512, 2137)
        Me.textBoxCell364.Name = "textBoxCell364"
        Me.textBoxCell364.Selectable = false
        Me.textBoxCell364.Size = New System.Drawing.Size(39, 21)
        border157.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border157.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle387.Border = border157
        cellStyle387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        cellStyle387.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell364.Style = cellStyle387
        Me.textBoxCell364.TabIndex = 2258
        Me.textBoxCell364.Value = "75"
        '
        'textBoxCell355
        '
        Me.textBoxCell355.Location = New System.Drawing.Point(697, 2095)
        Me.textBoxCell355.Name = "textBoxCell355"
        Me.textBoxCell355.Selectable = false
        Me.textBoxCell355.Size = New System.Drawing.Size(23, 63)
        border158.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border158.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        cellStyle388.Border = border158
        Me.textBoxCell355.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), cellStyle388})
        Me.textBoxCell355.TabIndex = 2259
        '
        'textBoxCell365
        '
        Me.textBoxCell365.Location = New System.Drawing.Point(1, 2150)
        Me.textBoxCell365.Name = "textBoxCell365"
        Me.textBoxCell365.Selectable = false
        Me.textBoxCell365.Size = New System.Drawing.Size(123, 54)
        cellStyle389.Border = border159
        cellStyle389.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        cellStyle389.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.textBoxCell365.Style = cellStyle389
        Me.textBoxCell365.TabIndex = 2260
        Me.textBoxCell365.Value = "Amount You Owe"
        '
        'textBoxCell376
        '
        Me.textBoxCell376.Location = New System.Drawing.Point(124, 2158)
        Me.textBoxCell376.Name = "textBoxCell376"
        Me.textBoxCell376.Selectable = false
        Me.textBoxCell376.Size = New System.Drawing.Size(17, 21)
        cellStyle390.Border = border160
        cellStyle390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        cellStyle390.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell376.Style = cellStyle390
        Me.textBoxCell376.TabIndex = 2282
        Me.textBoxCell376.Value = "76"
        '
        'textBoxCell377
        '
        Me.textBoxCell377.Location = New System.Drawing.Point(141, 2158)
        Me.textBoxCell377.Name = "textBoxCell377"
        Me.textBoxCell377.Selectable = false
        Me.textBoxCell377.Size = New System.Drawing.Size(19, 21)
        cellStyle391.Border = border161
        cellStyle391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell377.Style = cellStyle391
        Me.textBoxCell377.TabIndex = 2283
        '
        'textBoxCell366
        '
        Me.textBoxCell366.Location = New System.Drawing.Point(124, 2179)
        Me.textBoxCell366.Name = "textBoxCell366"
        Me.textBoxCell366.Selectable = false
        Me.textBoxCell366.Size = New System.Drawing.Size(17, 21)
        cellStyle392.Border = border162
        cellStyle392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        cellStyle392.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell366.Style = cellStyle392
        Me.textBoxCell366.TabIndex = 2284
        Me.textBoxCell366.Value = "77"
        '
        'textBoxCell374
        '
        Me.textBoxCell374.Location = New System.Drawing.Point(141, 2179)
        Me.textBoxCell374.Name = "textBoxCell374"
        Me.textBoxCell374.Selectable = false
        Me.textBoxCell374.Size = New System.Drawing.Size(19, 21)
        cellStyle393.Border = border163
        cellStyle393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.textBoxCell374.Style = cellStyle393
        Me.textBoxCell374.TabIndex = 2285
        '
        'textBoxCell375
        '
        Me.textBoxCell375.Location = New System.Drawing.Point(160, 2179)
        Me.textBoxCell375.Name = "textBoxCell375"
        Me.textBoxCell375.Selectable = false
        Me.textBoxCell375.Size = New System.Drawing.Size(537, 21)
        cellStyle394.Border = border164
        Me.textBoxCell375.Style = cellStyle394
        Me.textBoxCell375.TabIndex = 2286
    End Sub
End Class
