Partial Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

#Region "コンポーネント デザイナーで生成されたコード"

    'メモ: 以下のプロシージャは、コンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim style As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim style32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim style33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim style34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim style35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim style36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim namedStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim namedStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim namedBorder2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        '
        'textBoxCell433
        '
        border.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        border.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        style.Border = border
        Me.textBoxCell433.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style})
        Me.textBoxCell433.TabIndex = 2353
        '
        'labelCell182
        '
        Me.labelCell182.Location = New System.Drawing.Point(138, 2545)
        Me.labelCell182.Name = "labelCell182"
        Me.labelCell182.ReadOnly = False
        Me.labelCell182.Selectable = False
        Me.labelCell182.Size = New System.Drawing.Size(89, 21)
        border2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        style2.Border = border2
        Me.labelCell182.Style = style2
        Me.labelCell182.TabIndex = 2355
        Me.labelCell182.Value = "Firm’s address"
        '
        'textBoxCell434
        '
        Me.textBoxCell434.Location = New System.Drawing.Point(227, 2545)
        Me.textBoxCell434.Name = "textBoxCell434"
        Me.textBoxCell434.Size = New System.Drawing.Size(384, 21)
        border3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        style3.Border = border3
        Me.textBoxCell434.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style3})
        Me.textBoxCell434.TabIndex = 2356
        '
        'labelCell186
        '
        Me.labelCell186.Location = New System.Drawing.Point(611, 2545)
        Me.labelCell186.Name = "labelCell186"
        Me.labelCell186.ReadOnly = False
        Me.labelCell186.Selectable = False
        Me.labelCell186.Size = New System.Drawing.Size(85, 21)
        border4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        style4.Border = border4
        Me.labelCell186.Style = style4
        Me.labelCell186.TabIndex = 2359
        Me.labelCell186.Value = "Phone no."
        '
        'textBoxCell452
        '
        Me.textBoxCell452.Location = New System.Drawing.Point(696, 2545)
        Me.textBoxCell452.Name = "textBoxCell452"
        Me.textBoxCell452.Size = New System.Drawing.Size(239, 21)
        border5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        style5.Border = border5
        Me.textBoxCell452.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style5})
        Me.textBoxCell452.TabIndex = 2360
        '
        'textBoxCell422
        '
        Me.textBoxCell422.Location = New System.Drawing.Point(538, 2413)
        Me.textBoxCell422.Name = "textBoxCell422"
        Me.textBoxCell422.Size = New System.Drawing.Size(185, 23)
        border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style6.Border = border6
        Me.textBoxCell422.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style6})
        Me.textBoxCell422.TabIndex = 2366
        '
        'textBoxCell423
        '
        Me.textBoxCell423.Location = New System.Drawing.Point(723, 2413)
        Me.textBoxCell423.Name = "textBoxCell423"
        Me.textBoxCell423.Size = New System.Drawing.Size(212, 23)
        border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style7.Border = border7
        Me.textBoxCell423.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style7})
        Me.textBoxCell423.TabIndex = 2367
        '
        'labelCell190
        '
        Me.labelCell190.Location = New System.Drawing.Point(138, 2436)
        Me.labelCell190.Name = "labelCell190"
        Me.labelCell190.ReadOnly = False
        Me.labelCell190.Selectable = False
        Me.labelCell190.Size = New System.Drawing.Size(267, 46)
        border8.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border8.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border8.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style8.Border = border8
        style8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.labelCell190.Style = style8
        Me.labelCell190.TabIndex = 2369
        Me.labelCell190.Value = "Spouse’s signature. If a joint return, both must sign."
        '
        'labelCell191
        '
        Me.labelCell191.Location = New System.Drawing.Point(405, 2436)
        Me.labelCell191.Name = "labelCell191"
        Me.labelCell191.ReadOnly = False
        Me.labelCell191.Selectable = False
        Me.labelCell191.Size = New System.Drawing.Size(133, 46)
        border9.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border9.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border9.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border9.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style9.Border = border9
        style9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.labelCell191.Style = style9
        Me.labelCell191.TabIndex = 2372
        Me.labelCell191.Value = "Date"
        '
        'labelCell192
        '
        Me.labelCell192.Location = New System.Drawing.Point(538, 2436)
        Me.labelCell192.Name = "labelCell192"
        Me.labelCell192.ReadOnly = False
        Me.labelCell192.Selectable = False
        Me.labelCell192.Size = New System.Drawing.Size(185, 23)
        border10.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border10.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border10.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style10.Border = border10
        Me.labelCell192.Style = style10
        Me.labelCell192.TabIndex = 2373
        Me.labelCell192.Value = "Spouse’s occupation"
        '
        'labelCell193
        '
        Me.labelCell193.Location = New System.Drawing.Point(723, 2436)
        Me.labelCell193.Name = "labelCell193"
        Me.labelCell193.ReadOnly = False
        Me.labelCell193.Selectable = False
        Me.labelCell193.Size = New System.Drawing.Size(212, 46)
        border11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border11.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style11.Border = border11
        Me.labelCell193.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), style11})
        Me.labelCell193.TabIndex = 2374
        '
        'labelCell142
        '
        Me.labelCell142.Location = New System.Drawing.Point(114, 2400)
        Me.labelCell142.Name = "labelCell142"
        Me.labelCell142.ReadOnly = False
        Me.labelCell142.Selectable = False
        Me.labelCell142.Size = New System.Drawing.Size(24, 73)
        style12.Border = border12
        style12.Font = New System.Drawing.Font("Webdings", 48.0!, System.Drawing.FontStyle.Bold)
        style12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell142.Style = style12
        Me.labelCell142.TabIndex = 2375
        Me.labelCell142.Value = ChrW(&HF034)
        '
        'labelCell143
        '
        Me.labelCell143.Location = New System.Drawing.Point(532, 2723)
        Me.labelCell143.Name = "labelCell143"
        Me.labelCell143.ReadOnly = False
        Me.labelCell143.Size = New System.Drawing.Size(185, 75)
        border13.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border13.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border13.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style13.Border = border13
        style13.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.labelCell143.Style = style13
        Me.labelCell143.TabIndex = 2376
        Me.labelCell143.Value = "Spouse’s occupation"
        '
        'checkBoxCell25
        '
        Me.checkBoxCell25.Location = New System.Drawing.Point(611, 2482)
        Me.checkBoxCell25.Name = "checkBoxCell25"
        Me.checkBoxCell25.Size = New System.Drawing.Size(112, 42)
        border14.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        style14.Border = border14
        style14.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.checkBoxCell25.Style = style14
        Me.checkBoxCell25.TabIndex = 2235
        Me.checkBoxCell25.Text = "check if self-employed"
        '
        'labelCell166
        '
        Me.labelCell166.Location = New System.Drawing.Point(723, 2482)
        Me.labelCell166.Name = "labelCell166"
        Me.labelCell166.ReadOnly = False
        Me.labelCell166.Selectable = False
        Me.labelCell166.Size = New System.Drawing.Size(212, 21)
        border15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        style15.Border = border15
        Me.labelCell166.Style = style15
        Me.labelCell166.TabIndex = 2339
        Me.labelCell166.Value = "PTIN"
        '
        'textBoxCell453
        '
        Me.textBoxCell453.Location = New System.Drawing.Point(760, 2524)
        Me.textBoxCell453.Name = "textBoxCell453"
        Me.textBoxCell453.Size = New System.Drawing.Size(175, 21)
        border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style16.Border = border16
        Me.textBoxCell453.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style16})
        Me.textBoxCell453.TabIndex = 2377
        '
        'labelCell102
        '
        Me.labelCell102.Location = New System.Drawing.Point(672, 2524)
        Me.labelCell102.Name = "labelCell102"
        Me.labelCell102.ReadOnly = False
        Me.labelCell102.Selectable = False
        Me.labelCell102.Size = New System.Drawing.Size(14, 21)
        border17.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        border17.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style17.Border = border17
        style17.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        style17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell102.Style = style17
        Me.labelCell102.TabIndex = 2378
        Me.labelCell102.Value = ChrW(&HF034)
        '
        'textBoxCell431
        '
        Me.textBoxCell431.Location = New System.Drawing.Point(723, 2503)
        Me.textBoxCell431.Name = "textBoxCell431"
        Me.textBoxCell431.Size = New System.Drawing.Size(212, 21)
        border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        style18.Border = border18
        Me.textBoxCell431.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), style18})
        Me.textBoxCell431.TabIndex = 2346
        '
        'textBoxCell332
        '
        Me.textBoxCell332.Location = New System.Drawing.Point(-1, 1224)
        Me.textBoxCell332.Name = "textBoxCell332"
        Me.textBoxCell332.ReadOnly = True
        Me.textBoxCell332.Selectable = False
        Me.textBoxCell332.Size = New System.Drawing.Size(634, 28)
        border19.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        style19.Border = border19
        style19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        style19.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        style19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell332.Style = style19
        Me.textBoxCell332.TabIndex = 767
        Me.textBoxCell332.Value = "For Disclosure,Privacy Act, and Paperwork Reduction Act Notice, see separate inst" & _
            "ructions."
        '
        'labelCell144
        '
        Me.labelCell144.Location = New System.Drawing.Point(433, 1696)
        Me.labelCell144.Name = "labelCell144"
        Me.labelCell144.Selectable = False
        Me.labelCell144.Size = New System.Drawing.Size(16, 21)
        style20.Border = border20
        style20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        style20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell144.Style = style20
        Me.labelCell144.TabIndex = 2379
        Me.labelCell144.Value = "a"
        '
        'checkBoxCell33
        '
        Me.checkBoxCell33.Location = New System.Drawing.Point(449, 1696)
        Me.checkBoxCell33.Name = "checkBoxCell33"
        Me.checkBoxCell33.Size = New System.Drawing.Size(92, 21)
        style21.Border = border21
        style21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell33.Style = style21
        Me.checkBoxCell33.TabIndex = 2380
        Me.checkBoxCell33.Text = "4137"
        '
        'labelCell151
        '
        Me.labelCell151.Location = New System.Drawing.Point(561, 1696)
        Me.labelCell151.Name = "labelCell151"
        Me.labelCell151.Selectable = False
        Me.labelCell151.Size = New System.Drawing.Size(19, 21)
        style22.Border = border22
        style22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        style22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell151.Style = style22
        Me.labelCell151.TabIndex = 2381
        Me.labelCell151.Value = "b"
        '
        'checkBoxCell34
        '
        Me.checkBoxCell34.Location = New System.Drawing.Point(586, 1696)
        Me.checkBoxCell34.Name = "checkBoxCell34"
        Me.checkBoxCell34.Size = New System.Drawing.Size(86, 21)
        style23.Border = border23
        style23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell34.Style = style23
        Me.checkBoxCell34.TabIndex = 2382
        Me.checkBoxCell34.Text = "8919"
        '
        'labelCell152
        '
        Me.labelCell152.Location = New System.Drawing.Point(163, 1738)
        Me.labelCell152.Name = "labelCell152"
        Me.labelCell152.Selectable = False
        Me.labelCell152.Size = New System.Drawing.Size(16, 21)
        style24.Border = border24
        style24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        style24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell152.Style = style24
        Me.labelCell152.TabIndex = 2383
        Me.labelCell152.Value = "a"
        '
        'checkBoxCell35
        '
        Me.checkBoxCell35.Location = New System.Drawing.Point(179, 1738)
        Me.checkBoxCell35.Name = "checkBoxCell35"
        Me.checkBoxCell35.Size = New System.Drawing.Size(120, 21)
        style25.Border = border25
        style25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell35.Style = style25
        Me.checkBoxCell35.TabIndex = 2384
        Me.checkBoxCell35.Text = "Form(s) W-2, box 9"
        '
        'labelCell158
        '
        Me.labelCell158.Location = New System.Drawing.Point(325, 1738)
        Me.labelCell158.Name = "labelCell158"
        Me.labelCell158.Selectable = False
        Me.labelCell158.Size = New System.Drawing.Size(19, 21)
        style26.Border = border26
        style26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        style26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell158.Style = style26
        Me.labelCell158.TabIndex = 2385
        Me.labelCell158.Value = "b"
        '
        'checkBoxCell36
        '
        Me.checkBoxCell36.Location = New System.Drawing.Point(350, 1738)
        Me.checkBoxCell36.Name = "checkBoxCell36"
        Me.checkBoxCell36.Size = New System.Drawing.Size(86, 21)
        style27.Border = border27
        style27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell36.Style = style27
        Me.checkBoxCell36.TabIndex = 2386
        Me.checkBoxCell36.Text = "Schedule H"
        '
        'labelCell162
        '
        Me.labelCell162.Location = New System.Drawing.Point(522, 1738)
        Me.labelCell162.Name = "labelCell162"
        Me.labelCell162.Selectable = False
        Me.labelCell162.Size = New System.Drawing.Size(19, 21)
        style28.Border = border28
        style28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        style28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell162.Style = style28
        Me.labelCell162.TabIndex = 2387
        Me.labelCell162.Value = "c"
        '
        'checkBoxCell37
        '
        Me.checkBoxCell37.Location = New System.Drawing.Point(547, 1738)
        Me.checkBoxCell37.Name = "checkBoxCell37"
        Me.checkBoxCell37.Size = New System.Drawing.Size(86, 21)
        style29.Border = border29
        style29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.checkBoxCell37.Style = style29
        Me.checkBoxCell37.TabIndex = 2388
        Me.checkBoxCell37.Text = "Form 5405, line 16"
        '
        'labelCell119
        '
        Me.labelCell119.Location = New System.Drawing.Point(159, 1717)
        Me.labelCell119.Name = "labelCell119"
        Me.labelCell119.ReadOnly = False
        Me.labelCell119.Selectable = False
        Me.labelCell119.Size = New System.Drawing.Size(541, 21)
        style30.Border = border30
        Me.labelCell119.Style = style30
        Me.labelCell119.TabIndex = 2389
        Me.labelCell119.Value = "Additional tax on IRAs, other qualified retirement plans, etc. Attach Form 5329 i" & _
            "f required . ."
        '
        'labelCell128
        '
        Me.labelCell128.Location = New System.Drawing.Point(159, 1759)
        Me.labelCell128.Name = "labelCell128"
        Me.labelCell128.ReadOnly = False
        Me.labelCell128.Selectable = False
        Me.labelCell128.Size = New System.Drawing.Size(537, 21)
        style31.Border = border31
        Me.labelCell128.Style = style31
        Me.labelCell128.TabIndex = 2390
        Me.labelCell128.Value = "Add lines 55 through 59. This is your total tax ."
        '
        'labelCell138
        '
        Me.labelCell138.Location = New System.Drawing.Point(682, 1759)
        Me.labelCell138.Name = "labelCell138"
        Me.labelCell138.ReadOnly = False
        Me.labelCell138.Selectable = False
        Me.labelCell138.Size = New System.Drawing.Size(14, 20)
        style32.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        style32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell138.Style = style32
        Me.labelCell138.TabIndex = 2391
        Me.labelCell138.Value = ChrW(&HF034)
        '
        'labelCell164
        '
        Me.labelCell164.Location = New System.Drawing.Point(682, 2032)
        Me.labelCell164.Name = "labelCell164"
        Me.labelCell164.ReadOnly = False
        Me.labelCell164.Selectable = False
        Me.labelCell164.Size = New System.Drawing.Size(14, 20)
        style33.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        style33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell164.Style = style33
        Me.labelCell164.TabIndex = 2392
        Me.labelCell164.Value = ChrW(&HF034)
        '
        'checkBoxCell38
        '
        Me.checkBoxCell38.Location = New System.Drawing.Point(633, 2074)
        Me.checkBoxCell38.Name = "checkBoxCell38"
        Me.checkBoxCell38.Size = New System.Drawing.Size(19, 21)
        Me.checkBoxCell38.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.checkBoxCell38.TabIndex = 2393
        Me.checkBoxCell38.Text = ""
        '
        'labelCell167
        '
        Me.labelCell167.Location = New System.Drawing.Point(619, 2075)
        Me.labelCell167.Name = "labelCell167"
        Me.labelCell167.ReadOnly = False
        Me.labelCell167.Selectable = False
        Me.labelCell167.Size = New System.Drawing.Size(14, 20)
        style34.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        style34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell167.Style = style34
        Me.labelCell167.TabIndex = 2394
        Me.labelCell167.Value = ChrW(&HF034)
        '
        'labelCell168
        '
        Me.labelCell168.Location = New System.Drawing.Point(213, 2524)
        Me.labelCell168.Name = "labelCell168"
        Me.labelCell168.ReadOnly = False
        Me.labelCell168.Selectable = False
        Me.labelCell168.Size = New System.Drawing.Size(14, 21)
        style35.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        style35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell168.Style = style35
        Me.labelCell168.TabIndex = 2395
        Me.labelCell168.Value = ChrW(&HF034)
        '
        'labelCell169
        '
        Me.labelCell169.Location = New System.Drawing.Point(213, 2545)
        Me.labelCell169.Name = "labelCell169"
        Me.labelCell169.ReadOnly = False
        Me.labelCell169.Selectable = False
        Me.labelCell169.Size = New System.Drawing.Size(14, 21)
        border32.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDotDot, System.Drawing.Color.Black)
        style36.Border = border32
        style36.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        style36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell169.Style = style36
        Me.labelCell169.TabIndex = 2396
        Me.labelCell169.Value = ChrW(&HF034)
        '
        'ColumnHeaders
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        '
        'NamedCellStyles
        '
        namedStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        namedStyle2.BackColor = System.Drawing.Color.Silver
        namedStyle2.Border = namedBorder2
        Me.NamedCellStyles.AddRange(New GrapeCity.Win.MultiRow.NamedCellStyleDictionaryEntry() {New GrapeCity.Win.MultiRow.NamedCellStyleDictionaryEntry("newCellStyle1", namedStyle1), New GrapeCity.Win.MultiRow.NamedCellStyleDictionaryEntry("newCellStyle2", namedStyle2)})
        '
        'Tax1040Template
        '
        Me.Width = 936

    End Sub

#End Region

End Class
