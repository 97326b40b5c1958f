Partial Public Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Tax1040Template))
        Dim CellStyle75 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border75 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle76 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border76 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle77 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle78 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border77 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle79 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border78 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle80 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border79 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle81 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border80 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle82 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border81 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle83 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border82 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle84 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border83 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle85 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border84 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle86 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border85 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle87 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border86 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle88 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border87 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle89 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border88 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle90 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border89 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle91 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border90 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle92 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border91 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle93 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border92 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle94 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border93 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle95 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border94 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle96 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border95 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle98 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border96 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle99 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border97 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle100 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border98 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle101 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border99 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle102 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border100 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle103 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border101 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle104 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border102 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle105 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border103 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle106 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border104 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle107 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border105 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle108 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border106 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle109 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border107 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle110 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border108 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle111 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border109 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle112 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border110 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle113 As New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border111 As New GrapeCity.Win.MultiRow.Border()
        Me.textBoxCell375.Value = "Estimated tax penalty (see instructions) . . . . . . ."
        Me.textBoxCell378.Location = New System.Drawing.Point(551, 2179)
        Me.textBoxCell378.Name = "textBoxCell378"
        Me.textBoxCell378.Size = New System.Drawing.Size(82, 21)
        Border75.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border75.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle75.Border = Border75
        Me.textBoxCell378.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle75})
        Me.textBoxCell378.TabIndex = 2287
        Me.textBoxCell392.Location = New System.Drawing.Point(633, 2179)
        Me.textBoxCell392.Name = "textBoxCell392"
        Me.textBoxCell392.Size = New System.Drawing.Size(64, 21)
        Border76.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border76.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle76.Border = Border76
        Me.textBoxCell392.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle76})
        Me.textBoxCell392.TabIndex = 2288
        Me.labelCell120.Location = New System.Drawing.Point(498, 2179)
        Me.labelCell120.Name = "labelCell120"
        Me.labelCell120.ReadOnly = False
        Me.labelCell120.Selectable = False
        Me.labelCell120.Size = New System.Drawing.Size(14, 21)
        CellStyle77.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        CellStyle77.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell120.Style = CellStyle77
        Me.labelCell120.TabIndex = 2289
        Me.labelCell120.Value = ChrW(&HF034)
        Me.textBoxCell395.Location = New System.Drawing.Point(512, 2179)
        Me.textBoxCell395.Name = "textBoxCell395"
        Me.textBoxCell395.Selectable = False
        Me.textBoxCell395.Size = New System.Drawing.Size(39, 21)
        Border77.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border77.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle78.Border = Border77
        CellStyle78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle78.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell395.Style = CellStyle78
        Me.textBoxCell395.TabIndex = 2290
        Me.textBoxCell395.Value = "77"
        Me.textBoxCell396.Location = New System.Drawing.Point(160, 2158)
        Me.textBoxCell396.Name = "textBoxCell396"
        Me.textBoxCell396.Selectable = False
        Me.textBoxCell396.Size = New System.Drawing.Size(536, 21)
        CellStyle79.Border = Border78
        Me.textBoxCell396.Style = CellStyle79
        Me.textBoxCell396.TabIndex = 2291
        Me.textBoxCell396.Value = "Amount you owe. Subtract line 72 from line 60. For details on how to pay, see in" & _
    "structions"
        Me.textBoxCell397.Location = New System.Drawing.Point(720, 2158)
        Me.textBoxCell397.Name = "textBoxCell397"
        Me.textBoxCell397.Selectable = False
        Me.textBoxCell397.Size = New System.Drawing.Size(140, 21)
        Border79.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border79.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle80.Border = Border79
        Me.textBoxCell397.Style = CellStyle80
        Me.textBoxCell397.TabIndex = 2292
        Me.textBoxCell398.Location = New System.Drawing.Point(860, 2158)
        Me.textBoxCell398.Name = "textBoxCell398"
        Me.textBoxCell398.Selectable = False
        Me.textBoxCell398.Size = New System.Drawing.Size(79, 21)
        Border80.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border80.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle81.Border = Border80
        Me.textBoxCell398.Style = CellStyle81
        Me.textBoxCell398.TabIndex = 2293
        Me.textBoxCell408.Location = New System.Drawing.Point(697, 2158)
        Me.textBoxCell408.Name = "textBoxCell408"
        Me.textBoxCell408.Selectable = False
        Me.textBoxCell408.Size = New System.Drawing.Size(24, 21)
        Border81.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border81.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle82.Border = Border81
        CellStyle82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        CellStyle82.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell408.Style = CellStyle82
        Me.textBoxCell408.TabIndex = 2294
        Me.textBoxCell408.Value = "76"
        Me.textBoxCell409.Location = New System.Drawing.Point(697, 2179)
        Me.textBoxCell409.Name = "textBoxCell409"
        Me.textBoxCell409.Selectable = False
        Me.textBoxCell409.Size = New System.Drawing.Size(238, 21)
        Border82.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border82.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle83.Border = Border82
        Me.textBoxCell409.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), CellStyle83})
        Me.textBoxCell409.TabIndex = 2295
        Me.textBoxCell412.Location = New System.Drawing.Point(0, 2229)
        Me.textBoxCell412.Name = "textBoxCell412"
        Me.textBoxCell412.Selectable = False
        Me.textBoxCell412.Size = New System.Drawing.Size(131, 76)
        Border83.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle84.Border = Border83
        CellStyle84.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        CellStyle84.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle84.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.textBoxCell412.Style = CellStyle84
        Me.textBoxCell412.TabIndex = 2296
        Me.textBoxCell412.Value = "Third Party Designee"
        Me.labelCell122.Location = New System.Drawing.Point(131, 2229)
        Me.labelCell122.Name = "labelCell122"
        Me.labelCell122.Selectable = False
        Me.labelCell122.Size = New System.Drawing.Size(544, 21)
        Border84.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle85.Border = Border84
        CellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        CellStyle85.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell122.Style = CellStyle85
        Me.labelCell122.TabIndex = 2297
        Me.labelCell122.Value = "Do you want to allow another person to discuss this return with the IRS (see inst" & _
    "ructions)?"
        Me.checkBoxCell31.Location = New System.Drawing.Point(675, 2229)
        Me.checkBoxCell31.Name = "checkBoxCell31"
        Me.checkBoxCell31.Size = New System.Drawing.Size(162, 21)
        Border85.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle86.Border = Border85
        Me.checkBoxCell31.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle86})
        Me.checkBoxCell31.TabIndex = 2298
        Me.checkBoxCell31.Text = "Yes. Complete below."
        Me.checkBoxCell32.Location = New System.Drawing.Point(837, 2229)
        Me.checkBoxCell32.Name = "checkBoxCell32"
        Me.checkBoxCell32.Size = New System.Drawing.Size(98, 21)
        Border86.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle87.Border = Border86
        Me.checkBoxCell32.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle87})
        Me.checkBoxCell32.TabIndex = 2299
        Me.checkBoxCell32.Text = "No"
        Me.labelCell124.Location = New System.Drawing.Point(179, 2284)
        Me.labelCell124.Name = "labelCell124"
        Me.labelCell124.ReadOnly = False
        Me.labelCell124.Selectable = False
        Me.labelCell124.Size = New System.Drawing.Size(10, 21)
        CellStyle88.Border = Border87
        CellStyle88.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        CellStyle88.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell124.Style = CellStyle88
        Me.labelCell124.TabIndex = 2300
        Me.labelCell124.Value = ChrW(&HF034)
        Me.labelCell125.Location = New System.Drawing.Point(686, 2158)
        Me.labelCell125.Name = "labelCell125"
        Me.labelCell125.ReadOnly = False
        Me.labelCell125.Selectable = False
        Me.labelCell125.Size = New System.Drawing.Size(10, 21)
        CellStyle89.Border = Border88
        CellStyle89.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        CellStyle89.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell125.Style = CellStyle89
        Me.labelCell125.TabIndex = 2301
        Me.labelCell125.Value = ChrW(&HF034)
        Me.labelCell129.Location = New System.Drawing.Point(131, 2258)
        Me.labelCell129.Name = "labelCell129"
        Me.labelCell129.Selectable = False
        Me.labelCell129.Size = New System.Drawing.Size(99, 47)
        CellStyle90.Border = Border89
        CellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        CellStyle90.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle90.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell129.Style = CellStyle90
        Me.labelCell129.TabIndex = 2302
        Me.labelCell129.Value = "Designee’s name"
        Me.textBoxCell419.Location = New System.Drawing.Point(230, 2258)
        Me.textBoxCell419.Name = "textBoxCell419"
        Me.textBoxCell419.Selectable = False
        Me.textBoxCell419.Size = New System.Drawing.Size(194, 47)
        CellStyle91.Border = Border90
        Me.textBoxCell419.Style = CellStyle91
        Me.textBoxCell419.TabIndex = 2305
        Me.labelCell130.Location = New System.Drawing.Point(458, 2284)
        Me.labelCell130.Name = "labelCell130"
        Me.labelCell130.ReadOnly = False
        Me.labelCell130.Selectable = False
        Me.labelCell130.Size = New System.Drawing.Size(10, 21)
        CellStyle92.Border = Border91
        CellStyle92.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        CellStyle92.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell130.Style = CellStyle92
        Me.labelCell130.TabIndex = 2306
        Me.labelCell130.Value = ChrW(&HF034)
        Me.labelCell131.Location = New System.Drawing.Point(424, 2258)
        Me.labelCell131.Name = "labelCell131"
        Me.labelCell131.Selectable = False
        Me.labelCell131.Size = New System.Drawing.Size(60, 47)
        CellStyle93.Border = Border92
        CellStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        CellStyle93.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle93.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell131.Style = CellStyle93
        Me.labelCell131.TabIndex = 2307
        Me.labelCell131.Value = "Phone no."
        Me.textBoxCell420.Location = New System.Drawing.Point(484, 2258)
        Me.textBoxCell420.Name = "textBoxCell420"
        Me.textBoxCell420.Selectable = False
        Me.textBoxCell420.Size = New System.Drawing.Size(127, 47)
        CellStyle94.Border = Border93
        Me.textBoxCell420.Style = CellStyle94
        Me.textBoxCell420.TabIndex = 2308
        Me.labelCell134.Location = New System.Drawing.Point(728, 2284)
        Me.labelCell134.Name = "labelCell134"
        Me.labelCell134.ReadOnly = False
        Me.labelCell134.Selectable = False
        Me.labelCell134.Size = New System.Drawing.Size(10, 21)
        CellStyle95.Border = Border94
        CellStyle95.Font = New System.Drawing.Font("Webdings", 9.75!, System.Drawing.FontStyle.Bold)
        CellStyle95.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell134.Style = CellStyle95
        Me.labelCell134.TabIndex = 2309
        Me.labelCell134.Value = ChrW(&HF034)
        Me.labelCell135.Location = New System.Drawing.Point(611, 2258)
        Me.labelCell135.Name = "labelCell135"
        Me.labelCell135.Selectable = False
        Me.labelCell135.Size = New System.Drawing.Size(168, 47)
        CellStyle96.Border = Border95
        CellStyle96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        CellStyle96.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle96.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell135.Style = CellStyle96
        Me.labelCell135.TabIndex = 2310
        Me.labelCell135.Value = "Personal identification number (PIN)"
        Me.maskedTextBoxCell3.Location = New System.Drawing.Point(781, 2258)
        Me.maskedTextBoxCell3.Mask = "00000"
        Me.maskedTextBoxCell3.Name = "maskedTextBoxCell3"
        Me.maskedTextBoxCell3.Selectable = False
        Me.maskedTextBoxCell3.Size = New System.Drawing.Size(101, 47)
        CellStyle98.Border = Border96
        CellStyle98.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        CellStyle98.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomCenter
        Me.maskedTextBoxCell3.Style = CellStyle98
        Me.maskedTextBoxCell3.TabIndex = 2311
        Me.labelCell139.Location = New System.Drawing.Point(6, 2326)
        Me.labelCell139.Name = "labelCell139"
        Me.labelCell139.ReadOnly = False
        Me.labelCell139.Selectable = False
        Me.labelCell139.Size = New System.Drawing.Size(108, 64)
        Border97.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle99.Border = Border97
        CellStyle99.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        CellStyle99.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell139.Style = CellStyle99
        Me.labelCell139.TabIndex = 2312
        Me.labelCell139.Value = "Sign Here"
        Me.labelCell140.Location = New System.Drawing.Point(114, 2326)
        Me.labelCell140.Name = "labelCell140"
        Me.labelCell140.ReadOnly = False
        Me.labelCell140.Selectable = False
        Me.labelCell140.Size = New System.Drawing.Size(821, 64)
        Border98.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        CellStyle100.Border = Border98
        CellStyle100.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell140.Style = CellStyle100
        Me.labelCell140.TabIndex = 2313
        Me.labelCell140.Value = resources.GetString("labelCell140.Value")
        Me.labelCell153.Location = New System.Drawing.Point(6, 2390)
        Me.labelCell153.Name = "labelCell153"
        Me.labelCell153.ReadOnly = False
        Me.labelCell153.Selectable = False
        Me.labelCell153.Size = New System.Drawing.Size(95, 92)
        CellStyle101.Border = Border99
        CellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        CellStyle101.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell153.Style = CellStyle101
        Me.labelCell153.TabIndex = 2319
        Me.labelCell153.Value = "Joint return? See page 12. Keep a copy for your records."
        Me.labelCell154.Location = New System.Drawing.Point(138, 2390)
        Me.labelCell154.Name = "labelCell154"
        Me.labelCell154.ReadOnly = False
        Me.labelCell154.Selectable = False
        Me.labelCell154.Size = New System.Drawing.Size(267, 46)
        Border100.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border100.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border100.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle102.Border = Border100
        CellStyle102.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.labelCell154.Style = CellStyle102
        Me.labelCell154.TabIndex = 2320
        Me.labelCell154.Value = "Your signature"
        Me.labelCell155.Location = New System.Drawing.Point(405, 2390)
        Me.labelCell155.Name = "labelCell155"
        Me.labelCell155.ReadOnly = False
        Me.labelCell155.Selectable = False
        Me.labelCell155.Size = New System.Drawing.Size(133, 46)
        Border101.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border101.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border101.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle103.Border = Border101
        CellStyle103.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.labelCell155.Style = CellStyle103
        Me.labelCell155.TabIndex = 2323
        Me.labelCell155.Value = "Date"
        Me.labelCell156.Location = New System.Drawing.Point(538, 2390)
        Me.labelCell156.Name = "labelCell156"
        Me.labelCell156.ReadOnly = False
        Me.labelCell156.Selectable = False
        Me.labelCell156.Size = New System.Drawing.Size(185, 23)
        Border102.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border102.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border102.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle104.Border = Border102
        Me.labelCell156.Style = CellStyle104
        Me.labelCell156.TabIndex = 2324
        Me.labelCell156.Value = "Your occupation"
        Me.labelCell157.Location = New System.Drawing.Point(723, 2390)
        Me.labelCell157.Name = "labelCell157"
        Me.labelCell157.ReadOnly = False
        Me.labelCell157.Selectable = False
        Me.labelCell157.Size = New System.Drawing.Size(212, 23)
        Border103.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border103.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle105.Border = Border103
        Me.labelCell157.Style = CellStyle105
        Me.labelCell157.TabIndex = 2325
        Me.labelCell157.Value = "Daytime phone number"
        Me.textBoxCell421.Location = New System.Drawing.Point(538, 2459)
        Me.textBoxCell421.Name = "textBoxCell421"
        Me.textBoxCell421.Size = New System.Drawing.Size(185, 23)
        Me.textBoxCell421.Style = New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1")
        Me.textBoxCell421.TabIndex = 2331
        Me.labelCell160.Location = New System.Drawing.Point(6, 2482)
        Me.labelCell160.Name = "labelCell160"
        Me.labelCell160.ReadOnly = False
        Me.labelCell160.Selectable = False
        Me.labelCell160.Size = New System.Drawing.Size(132, 84)
        Border104.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)
        Border104.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        CellStyle106.Border = Border104
        CellStyle106.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        CellStyle106.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.labelCell160.Style = CellStyle106
        Me.labelCell160.TabIndex = 2333
        Me.labelCell160.Value = "Paid Preparer Use Only"
        Me.labelCell161.Location = New System.Drawing.Point(138, 2482)
        Me.labelCell161.Name = "labelCell161"
        Me.labelCell161.ReadOnly = False
        Me.labelCell161.Selectable = False
        Me.labelCell161.Size = New System.Drawing.Size(178, 21)
        Border105.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        CellStyle107.Border = Border105
        Me.labelCell161.Style = CellStyle107
        Me.labelCell161.TabIndex = 2334
        Me.labelCell161.Value = "Print/Type preparer’s name"
        Me.labelCell163.Location = New System.Drawing.Point(316, 2482)
        Me.labelCell163.Name = "labelCell163"
        Me.labelCell163.ReadOnly = False
        Me.labelCell163.Selectable = False
        Me.labelCell163.Size = New System.Drawing.Size(222, 42)
        Border106.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border106.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border106.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        Border106.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        CellStyle108.Border = Border106
        CellStyle108.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.labelCell163.Style = CellStyle108
        Me.labelCell163.TabIndex = 2336
        Me.labelCell163.Value = "Preparer’s signature"
        Me.labelCell165.Location = New System.Drawing.Point(538, 2482)
        Me.labelCell165.Name = "labelCell165"
        Me.labelCell165.ReadOnly = False
        Me.labelCell165.Selectable = False
        Me.labelCell165.Size = New System.Drawing.Size(73, 42)
        Border107.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black)
        CellStyle109.Border = Border107
        CellStyle109.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft
        Me.labelCell165.Style = CellStyle109
        Me.labelCell165.TabIndex = 2338
        Me.labelCell165.Value = "Date"
        Me.textBoxCell430.Location = New System.Drawing.Point(138, 2503)
        Me.textBoxCell430.Name = "textBoxCell430"
        Me.textBoxCell430.Size = New System.Drawing.Size(178, 21)
        Border108.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle110.Border = Border108
        Me.textBoxCell430.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle110})
        Me.textBoxCell430.TabIndex = 2341
        Me.labelCell175.Location = New System.Drawing.Point(138, 2524)
        Me.labelCell175.Name = "labelCell175"
        Me.labelCell175.ReadOnly = False
        Me.labelCell175.Selectable = False
        Me.labelCell175.Size = New System.Drawing.Size(89, 21)
        Border109.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border109.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Border109.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle111.Border = Border109
        Me.labelCell175.Style = CellStyle111
        Me.labelCell175.TabIndex = 2348
        Me.labelCell175.Value = "Firm’s name"
        Me.textBoxCell432.Location = New System.Drawing.Point(227, 2524)
        Me.textBoxCell432.Name = "textBoxCell432"
        Me.textBoxCell432.Size = New System.Drawing.Size(384, 21)
        Border110.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle112.Border = Border110
        Me.textBoxCell432.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle112})
        Me.textBoxCell432.TabIndex = 2349
        Me.labelCell179.Location = New System.Drawing.Point(611, 2524)
        Me.labelCell179.Name = "labelCell179"
        Me.labelCell179.ReadOnly = False
        Me.labelCell179.Selectable = False
        Me.labelCell179.Size = New System.Drawing.Size(85, 21)
        Border111.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle113.Border = Border111
        Me.labelCell179.Style = CellStyle113
        Me.labelCell179.TabIndex = 2352
        Me.labelCell179.Value = "Firm's EIN"
        Me.textBoxCell433.Location = New System.Drawing.Point(696, 2524)
        Me.textBoxCell433.Name = "textBoxCell433"
        Me.textBoxCell433.Size = New System.Drawing.Size(64, 21)

    End Sub

End Class
