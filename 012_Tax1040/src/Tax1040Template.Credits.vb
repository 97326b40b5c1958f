Imports GrapeCity.Win.MultiRow

Partial Public Class Tax1040Template
  Inherits GrapeCity.Win.MultiRow.Template

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart15()

    Dim CellStyle2125 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1076 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2126 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1077 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2127 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1078 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2128 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1079 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2129 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1080 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2130 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1081 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2131 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1082 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2132 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1083 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2133 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1084 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2134 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1085 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2135 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1086 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2136 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1087 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2137 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1088 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2138 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1089 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2139 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1090 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2140 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1091 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2141 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1092 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2142 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1093 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2143 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1094 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2144 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1095 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2145 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1096 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2146 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1097 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2147 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1098 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2148 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1099 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2149 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1100 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2150 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1101 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2151 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1102 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2152 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1103 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2153 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1104 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2154 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1105 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2155 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1106 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2156 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1107 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2157 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1108 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2158 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1109 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2159 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1110 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2160 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1111 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2161 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1112 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2162 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1113 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2163 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1114 As New GrapeCity.Win.MultiRow.Border()
    Dim CellStyle2164 As New GrapeCity.Win.MultiRow.CellStyle()
    Dim Border1115 As New GrapeCity.Win.MultiRow.Border()
    '
    'labelCell629
    '
    Me.labelCell629.Location = New System.Drawing.Point(124, 1429)
    Me.labelCell629.Name = "labelCell629"
    Me.labelCell629.ReadOnly = False
    Me.labelCell629.Selectable = False
    Me.labelCell629.Size = New System.Drawing.Size(18, 20)
    CellStyle2125.Border = Border1076
    CellStyle2125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2125.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell629.Style = CellStyle2125
    Me.labelCell629.TabIndex = 965
    Me.labelCell629.Value = "44"
    '
    'textBoxCell230
    '
    Me.textBoxCell230.Location = New System.Drawing.Point(720, 1429)
    Me.textBoxCell230.Name = "textBoxCell230"
    Me.textBoxCell230.Size = New System.Drawing.Size(140, 20)
    Border1077.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1077.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1077.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1077.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2126.Border = Border1077
    Me.textBoxCell230.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2126})
    Me.textBoxCell230.TabIndex = 973
    '
    'textBoxCell238
    '
    Me.textBoxCell238.Location = New System.Drawing.Point(860, 1429)
    Me.textBoxCell238.Name = "textBoxCell238"
    Me.textBoxCell238.Size = New System.Drawing.Size(77, 20)
    Border1078.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1078.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1078.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2127.Border = Border1078
    Me.textBoxCell238.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2127})
    Me.textBoxCell238.TabIndex = 974
    '
    'labelCell630
    '
    Me.labelCell630.Location = New System.Drawing.Point(124, 1449)
    Me.labelCell630.Name = "labelCell630"
    Me.labelCell630.ReadOnly = False
    Me.labelCell630.Selectable = False
    Me.labelCell630.Size = New System.Drawing.Size(18, 21)
    CellStyle2128.Border = Border1079
    CellStyle2128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2128.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell630.Style = CellStyle2128
    Me.labelCell630.TabIndex = 976
    Me.labelCell630.Value = "45"
    '
    'labelCell123
    '
    Me.labelCell123.Location = New System.Drawing.Point(156, 1449)
    Me.labelCell123.Name = "labelCell123"
    Me.labelCell123.ReadOnly = False
    Me.labelCell123.Selectable = False
    Me.labelCell123.Size = New System.Drawing.Size(541, 21)
    CellStyle2129.Border = Border1080
    Me.labelCell123.Style = CellStyle2129
    Me.labelCell123.TabIndex = 977
    Me.labelCell123.Value = "Alternative minimum tax (see instructions). Attach Form 6251 . . . . . . . . ."
    '
    'textBoxCell239
    '
    Me.textBoxCell239.Location = New System.Drawing.Point(720, 1449)
    Me.textBoxCell239.Name = "textBoxCell239"
    Me.textBoxCell239.Size = New System.Drawing.Size(140, 21)
    Border1081.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1081.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1081.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1081.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2130.Border = Border1081
    Me.textBoxCell239.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2130})
    Me.textBoxCell239.TabIndex = 984
    '
    'textBoxCell240
    '
    Me.textBoxCell240.Location = New System.Drawing.Point(860, 1449)
    Me.textBoxCell240.Name = "textBoxCell240"
    Me.textBoxCell240.Size = New System.Drawing.Size(77, 21)
    Border1082.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1082.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1082.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2131.Border = Border1082
    Me.textBoxCell240.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2131})
    Me.textBoxCell240.TabIndex = 985
    '
    'labelCell631
    '
    Me.labelCell631.Location = New System.Drawing.Point(124, 1470)
    Me.labelCell631.Name = "labelCell631"
    Me.labelCell631.ReadOnly = False
    Me.labelCell631.Selectable = False
    Me.labelCell631.Size = New System.Drawing.Size(18, 20)
    CellStyle2132.Border = Border1083
    CellStyle2132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2132.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell631.Style = CellStyle2132
    Me.labelCell631.TabIndex = 987
    Me.labelCell631.Value = "46"
    '
    'labelCell357
    '
    Me.labelCell357.Location = New System.Drawing.Point(156, 1470)
    Me.labelCell357.Name = "labelCell357"
    Me.labelCell357.ReadOnly = False
    Me.labelCell357.Selectable = False
    Me.labelCell357.Size = New System.Drawing.Size(511, 20)
    CellStyle2133.Border = Border1084
    Me.labelCell357.Style = CellStyle2133
    Me.labelCell357.TabIndex = 988
    Me.labelCell357.Value = "Add lines 44 and 45 . . . . . . . . . . . . . . . . . . . . ."
    '
    'textBoxCell241
    '
    Me.textBoxCell241.Location = New System.Drawing.Point(720, 1470)
    Me.textBoxCell241.Name = "textBoxCell241"
    Me.textBoxCell241.Size = New System.Drawing.Size(140, 20)
    Border1085.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1085.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1085.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1085.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2134.Border = Border1085
    Me.textBoxCell241.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2134})
    Me.textBoxCell241.TabIndex = 995
    '
    'textBoxCell242
    '
    Me.textBoxCell242.Location = New System.Drawing.Point(860, 1470)
    Me.textBoxCell242.Name = "textBoxCell242"
    Me.textBoxCell242.Size = New System.Drawing.Size(77, 20)
    Border1086.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1086.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1086.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2135.Border = Border1086
    Me.textBoxCell242.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2135})
    Me.textBoxCell242.TabIndex = 996
    '
    'labelCell632
    '
    Me.labelCell632.Location = New System.Drawing.Point(124, 1490)
    Me.labelCell632.Name = "labelCell632"
    Me.labelCell632.ReadOnly = False
    Me.labelCell632.Selectable = False
    Me.labelCell632.Size = New System.Drawing.Size(18, 21)
    CellStyle2136.Border = Border1087
    CellStyle2136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2136.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell632.Style = CellStyle2136
    Me.labelCell632.TabIndex = 998
    Me.labelCell632.Value = "47"
    '
    'labelCell391
    '
    Me.labelCell391.Location = New System.Drawing.Point(156, 1490)
    Me.labelCell391.Name = "labelCell391"
    Me.labelCell391.ReadOnly = False
    Me.labelCell391.Selectable = False
    Me.labelCell391.Size = New System.Drawing.Size(347, 21)
    CellStyle2137.Border = Border1088
    Me.labelCell391.Style = CellStyle2137
    Me.labelCell391.TabIndex = 999
    Me.labelCell391.Value = "Foreign tax credit. Attach Form 1116 if required . . . ."
    '
    'labelCell633
    '
    Me.labelCell633.Location = New System.Drawing.Point(124, 1511)
    Me.labelCell633.Name = "labelCell633"
    Me.labelCell633.ReadOnly = False
    Me.labelCell633.Selectable = False
    Me.labelCell633.Size = New System.Drawing.Size(18, 21)
    CellStyle2138.Border = Border1089
    CellStyle2138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2138.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell633.Style = CellStyle2138
    Me.labelCell633.TabIndex = 1009
    Me.labelCell633.Value = "48"
    '
    'labelCell450
    '
    Me.labelCell450.Location = New System.Drawing.Point(156, 1511)
    Me.labelCell450.Name = "labelCell450"
    Me.labelCell450.ReadOnly = False
    Me.labelCell450.Selectable = False
    Me.labelCell450.Size = New System.Drawing.Size(347, 21)
    CellStyle2139.Border = Border1090
    Me.labelCell450.Style = CellStyle2139
    Me.labelCell450.TabIndex = 1010
    Me.labelCell450.Value = "Credit for child and dependent care expenses. Attach Form 2441"
    '
    'labelCell634
    '
    Me.labelCell634.Location = New System.Drawing.Point(124, 1532)
    Me.labelCell634.Name = "labelCell634"
    Me.labelCell634.ReadOnly = False
    Me.labelCell634.Selectable = False
    Me.labelCell634.Size = New System.Drawing.Size(18, 20)
    CellStyle2140.Border = Border1091
    CellStyle2140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2140.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell634.Style = CellStyle2140
    Me.labelCell634.TabIndex = 1020
    Me.labelCell634.Value = "49"
    '
    'labelCell509
    '
    Me.labelCell509.Location = New System.Drawing.Point(156, 1532)
    Me.labelCell509.Name = "labelCell509"
    Me.labelCell509.ReadOnly = False
    Me.labelCell509.Selectable = False
    Me.labelCell509.Size = New System.Drawing.Size(347, 20)
    CellStyle2141.Border = Border1092
    Me.labelCell509.Style = CellStyle2141
    Me.labelCell509.TabIndex = 1021
    Me.labelCell509.Value = "Education credits from Form 8863, line 23 . . . . ."
    '
    'labelCell635
    '
    Me.labelCell635.Location = New System.Drawing.Point(124, 1552)
    Me.labelCell635.Name = "labelCell635"
    Me.labelCell635.ReadOnly = False
    Me.labelCell635.Selectable = False
    Me.labelCell635.Size = New System.Drawing.Size(18, 21)
    CellStyle2142.Border = Border1093
    CellStyle2142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2142.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell635.Style = CellStyle2142
    Me.labelCell635.TabIndex = 1031
    Me.labelCell635.Value = "50"
    '
    'labelCell543
    '
    Me.labelCell543.Location = New System.Drawing.Point(156, 1552)
    Me.labelCell543.Name = "labelCell543"
    Me.labelCell543.ReadOnly = False
    Me.labelCell543.Selectable = False
    Me.labelCell543.Size = New System.Drawing.Size(347, 21)
    CellStyle2143.Border = Border1094
    Me.labelCell543.Style = CellStyle2143
    Me.labelCell543.TabIndex = 1032
    Me.labelCell543.Value = "Retirement savings contributions credit. Attach Form 8880"
    '
    'labelCell636
    '
    Me.labelCell636.Location = New System.Drawing.Point(124, 1573)
    Me.labelCell636.Name = "labelCell636"
    Me.labelCell636.ReadOnly = False
    Me.labelCell636.Selectable = False
    Me.labelCell636.Size = New System.Drawing.Size(18, 21)
    CellStyle2144.Border = Border1095
    CellStyle2144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2144.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell636.Style = CellStyle2144
    Me.labelCell636.TabIndex = 1042
    Me.labelCell636.Value = "51"
    '
    'labelCell552
    '
    Me.labelCell552.Location = New System.Drawing.Point(156, 1573)
    Me.labelCell552.Name = "labelCell552"
    Me.labelCell552.ReadOnly = False
    Me.labelCell552.Selectable = False
    Me.labelCell552.Size = New System.Drawing.Size(347, 21)
    CellStyle2145.Border = Border1096
    Me.labelCell552.Style = CellStyle2145
    Me.labelCell552.TabIndex = 1043
    Me.labelCell552.Value = "Child tax credit (see instructions) . . . . . . . ."
    '
    'labelCell637
    '
    Me.labelCell637.Location = New System.Drawing.Point(124, 1594)
    Me.labelCell637.Name = "labelCell637"
    Me.labelCell637.ReadOnly = False
    Me.labelCell637.Selectable = False
    Me.labelCell637.Size = New System.Drawing.Size(18, 20)
    CellStyle2146.Border = Border1097
    CellStyle2146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2146.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell637.Style = CellStyle2146
    Me.labelCell637.TabIndex = 1053
    Me.labelCell637.Value = "52"
    '
    'labelCell132
    '
    Me.labelCell132.Location = New System.Drawing.Point(156, 1594)
    Me.labelCell132.Name = "labelCell132"
    Me.labelCell132.ReadOnly = False
    Me.labelCell132.Selectable = False
    Me.labelCell132.Size = New System.Drawing.Size(347, 20)
    CellStyle2147.Border = Border1098
    Me.labelCell132.Style = CellStyle2147
    Me.labelCell132.TabIndex = 1054
    Me.labelCell132.Value = "Residential energy credits. Attach Form 5695 . . . ."
    '
    'labelCell638
    '
    Me.labelCell638.Location = New System.Drawing.Point(124, 1614)
    Me.labelCell638.Name = "labelCell638"
    Me.labelCell638.ReadOnly = False
    Me.labelCell638.Selectable = False
    Me.labelCell638.Size = New System.Drawing.Size(18, 21)
    CellStyle2148.Border = Border1099
    CellStyle2148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2148.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell638.Style = CellStyle2148
    Me.labelCell638.TabIndex = 1064
    Me.labelCell638.Value = "53"
    '
    'labelCell141
    '
    Me.labelCell141.Location = New System.Drawing.Point(156, 1614)
    Me.labelCell141.Name = "labelCell141"
    Me.labelCell141.ReadOnly = False
    Me.labelCell141.Selectable = False
    Me.labelCell141.Size = New System.Drawing.Size(115, 21)
    CellStyle2149.Border = Border1100
    Me.labelCell141.Style = CellStyle2149
    Me.labelCell141.TabIndex = 1065
    Me.labelCell141.Value = "Other credits from Form:"
    '
    'labelCell639
    '
    Me.labelCell639.Location = New System.Drawing.Point(124, 1635)
    Me.labelCell639.Name = "labelCell639"
    Me.labelCell639.ReadOnly = False
    Me.labelCell639.Selectable = False
    Me.labelCell639.Size = New System.Drawing.Size(18, 21)
    CellStyle2150.Border = Border1101
    CellStyle2150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2150.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell639.Style = CellStyle2150
    Me.labelCell639.TabIndex = 1075
    Me.labelCell639.Value = "54"
    '
    'labelCell150
    '
    Me.labelCell150.Location = New System.Drawing.Point(156, 1635)
    Me.labelCell150.Name = "labelCell150"
    Me.labelCell150.ReadOnly = False
    Me.labelCell150.Selectable = False
    Me.labelCell150.Size = New System.Drawing.Size(541, 21)
    CellStyle2151.Border = Border1102
    Me.labelCell150.Style = CellStyle2151
    Me.labelCell150.TabIndex = 1076
    Me.labelCell150.Value = "Add lines 47 through 53. These are your total credits . . . . . . . . . . . ."
    '
    'textBoxCell243
    '
    Me.textBoxCell243.Location = New System.Drawing.Point(720, 1635)
    Me.textBoxCell243.Name = "textBoxCell243"
    Me.textBoxCell243.Size = New System.Drawing.Size(140, 21)
    Border1103.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1103.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2152.Border = Border1103
    Me.textBoxCell243.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2152})
    Me.textBoxCell243.TabIndex = 1083
    '
    'textBoxCell244
    '
    Me.textBoxCell244.Location = New System.Drawing.Point(860, 1635)
    Me.textBoxCell244.Name = "textBoxCell244"
    Me.textBoxCell244.Size = New System.Drawing.Size(77, 21)
    Border1104.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1104.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2153.Border = Border1104
    Me.textBoxCell244.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2153})
    Me.textBoxCell244.TabIndex = 1084
    '
    'labelCell640
    '
    Me.labelCell640.Location = New System.Drawing.Point(124, 1656)
    Me.labelCell640.Name = "labelCell640"
    Me.labelCell640.ReadOnly = False
    Me.labelCell640.Selectable = False
    Me.labelCell640.Size = New System.Drawing.Size(18, 20)
    CellStyle2154.Border = Border1105
    CellStyle2154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
    CellStyle2154.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    Me.labelCell640.Style = CellStyle2154
    Me.labelCell640.TabIndex = 1086
    Me.labelCell640.Value = "55"
    '
    'labelCell159
    '
    Me.labelCell159.Location = New System.Drawing.Point(156, 1656)
    Me.labelCell159.Name = "labelCell159"
    Me.labelCell159.ReadOnly = False
    Me.labelCell159.Selectable = False
    Me.labelCell159.Size = New System.Drawing.Size(511, 20)
    CellStyle2155.Border = Border1106
    Me.labelCell159.Style = CellStyle2155
    Me.labelCell159.TabIndex = 1087
    Me.labelCell159.Value = "Subtract line 54 from line 46. If line 54 is more than line 46, enter -0- . . . . . ."
    '
    'textBoxCell247
    '
    Me.textBoxCell247.Location = New System.Drawing.Point(720, 1656)
    Me.textBoxCell247.Name = "textBoxCell247"
    Me.textBoxCell247.Size = New System.Drawing.Size(140, 20)
    Border1107.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1107.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2156.Border = Border1107
    Me.textBoxCell247.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2156})
    Me.textBoxCell247.TabIndex = 1094
    '
    'textBoxCell248
    '
    Me.textBoxCell248.Location = New System.Drawing.Point(860, 1656)
    Me.textBoxCell248.Name = "textBoxCell248"
    Me.textBoxCell248.Size = New System.Drawing.Size(77, 20)
    Border1108.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1108.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2157.Border = Border1108
    Me.textBoxCell248.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2157})
    Me.textBoxCell248.TabIndex = 1095
    '
    'checkBoxCell19
    '
    Me.checkBoxCell19.Location = New System.Drawing.Point(474, 1284)
    Me.checkBoxCell19.Name = "checkBoxCell19"
    Me.checkBoxCell19.Size = New System.Drawing.Size(58, 21)
    CellStyle2158.Border = Border1109
    Me.checkBoxCell19.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2158})
    Me.checkBoxCell19.TabIndex = 1329
    Me.checkBoxCell19.Text = "Blind."
    '
    'labelCell62
    '
    Me.labelCell62.Location = New System.Drawing.Point(552, 1284)
    Me.labelCell62.Name = "labelCell62"
    Me.labelCell62.ReadOnly = False
    Me.labelCell62.Selectable = False
    Me.labelCell62.Size = New System.Drawing.Size(94, 21)
    CellStyle2159.Border = Border1110
    Me.labelCell62.Style = CellStyle2159
    Me.labelCell62.TabIndex = 1330
    Me.labelCell62.Value = "Total boxes"
    '
    'checkBoxCell21
    '
    Me.checkBoxCell21.Location = New System.Drawing.Point(474, 1305)
    Me.checkBoxCell21.Name = "checkBoxCell21"
    Me.checkBoxCell21.Size = New System.Drawing.Size(58, 20)
    CellStyle2160.Border = Border1111
    Me.checkBoxCell21.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2160})
    Me.checkBoxCell21.TabIndex = 1333
    Me.checkBoxCell21.Text = "Blind."
    '
    'labelCell76
    '
    Me.labelCell76.Location = New System.Drawing.Point(552, 1305)
    Me.labelCell76.Name = "labelCell76"
    Me.labelCell76.ReadOnly = False
    Me.labelCell76.Selectable = False
    Me.labelCell76.Size = New System.Drawing.Size(48, 20)
    CellStyle2161.Border = Border1112
    Me.labelCell76.Style = CellStyle2161
    Me.labelCell76.TabIndex = 1334
    Me.labelCell76.Value = "checked"
    '
    'labelCell58
    '
    Me.labelCell58.Location = New System.Drawing.Point(532, 1284)
    Me.labelCell58.Name = "labelCell58"
    Me.labelCell58.ReadOnly = False
    Me.labelCell58.Selectable = False
    Me.labelCell58.Size = New System.Drawing.Size(20, 41)
    CellStyle2162.Border = Border1113
    CellStyle2162.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.labelCell58.Style = CellStyle2162
    Me.labelCell58.TabIndex = 1336
    Me.labelCell58.Value = "}"
    '
    'textBoxCell252
    '
    Me.textBoxCell252.Location = New System.Drawing.Point(551, 1490)
    Me.textBoxCell252.Name = "textBoxCell252"
    Me.textBoxCell252.Size = New System.Drawing.Size(82, 21)
    Border1114.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1114.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1114.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2163.Border = Border1114
    Me.textBoxCell252.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2163})
    Me.textBoxCell252.TabIndex = 1345
    '
    'textBoxCell256
    '
    Me.textBoxCell256.Location = New System.Drawing.Point(551, 1511)
    Me.textBoxCell256.Name = "textBoxCell256"
    Me.textBoxCell256.Size = New System.Drawing.Size(82, 21)
    Border1115.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1115.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1115.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    Border1115.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
    CellStyle2164.Border = Border1115
    Me.textBoxCell256.Style = New GrapeCity.Win.MultiRow.CombinedCellStyle(New GrapeCity.Win.MultiRow.CellStyle() {New GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), CellStyle2164})
    Me.textBoxCell256.TabIndex = 1346
    '
    'textBoxCell257
    '
    Me.textBoxCell257.Location = New System.Drawing.Point(551, 1532)
    Me.textBoxCell257.Name = "textBoxCell257"
  End Sub

End Class
