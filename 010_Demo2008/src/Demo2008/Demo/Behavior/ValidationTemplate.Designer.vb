Namespace Demo2008.Demo.Behavior
Partial Public NotInheritable Class ValidationTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    ''' <summary> 
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary> 
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Component Designer generated code"

    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim cellstyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellstyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim compareCellValidator1 As GrapeCity.Win.MultiRow.CompareCellValidator = New GrapeCity.Win.MultiRow.CompareCellValidator()
        Dim compareValueValidator1 As GrapeCity.Win.MultiRow.CompareValueValidator = New GrapeCity.Win.MultiRow.CompareValueValidator()
        Dim excludeListValidator1 As GrapeCity.Win.MultiRow.ExcludeListValidator = New GrapeCity.Win.MultiRow.ExcludeListValidator()
        Dim includeListValidator1 As GrapeCity.Win.MultiRow.IncludeListValidator = New GrapeCity.Win.MultiRow.IncludeListValidator()
        Dim linenotify1 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify2 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify3 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify4 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify5 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify6 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify7 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify8 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify9 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim linenotify10 As GrapeCity.Win.MultiRow.LineNotify = New GrapeCity.Win.MultiRow.LineNotify()
        Dim pairCharValidator1 As GrapeCity.Win.MultiRow.PairCharValidator = New GrapeCity.Win.MultiRow.PairCharValidator()
        Dim rangeValidator1 As GrapeCity.Win.MultiRow.RangeValidator = New GrapeCity.Win.MultiRow.RangeValidator()
        Dim regularExpressionValidator1 As GrapeCity.Win.MultiRow.RegularExpressionValidator = New GrapeCity.Win.MultiRow.RegularExpressionValidator()
        Dim requiredFieldValidator1 As GrapeCity.Win.MultiRow.RequiredFieldValidator = New GrapeCity.Win.MultiRow.RequiredFieldValidator()
        Dim requiredTypeValidator1 As GrapeCity.Win.MultiRow.RequiredTypeValidator = New GrapeCity.Win.MultiRow.RequiredTypeValidator()
        Dim surrogateCharValidator1 As GrapeCity.Win.MultiRow.SurrogateCharValidator = New GrapeCity.Win.MultiRow.SurrogateCharValidator()
        Me._range = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._includeList = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._requiredType = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._requiredField = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._excludeList = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._compareValue = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._compareCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._pairChar = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._surrogateChar = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me._regularExpression = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell2 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell3 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell4 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell5 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell6 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell7 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell8 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell9 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell10 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me._range)
        Me.Row.Cells.Add(Me.rowHeaderCell2)
        Me.Row.Cells.Add(Me._includeList)
        Me.Row.Cells.Add(Me.rowHeaderCell3)
        Me.Row.Cells.Add(Me._requiredType)
        Me.Row.Cells.Add(Me.rowHeaderCell4)
        Me.Row.Cells.Add(Me._requiredField)
        Me.Row.Cells.Add(Me.rowHeaderCell5)
        Me.Row.Cells.Add(Me._excludeList)
        Me.Row.Cells.Add(Me.rowHeaderCell6)
        Me.Row.Cells.Add(Me._compareValue)
        Me.Row.Cells.Add(Me.rowHeaderCell7)
        Me.Row.Cells.Add(Me._compareCell)
        Me.Row.Cells.Add(Me.rowHeaderCell8)
        Me.Row.Cells.Add(Me._pairChar)
        Me.Row.Cells.Add(Me.rowHeaderCell9)
        Me.Row.Cells.Add(Me._surrogateChar)
        Me.Row.Cells.Add(Me.rowHeaderCell10)
        Me.Row.Cells.Add(Me._regularExpression)
        Me.Row.Height = 280
        Me._range.Location = New System.Drawing.Point(123, 0)
        Me._range.Name = "_range"
        Me._range.Size = New System.Drawing.Size(286, 28)
        Me._range.TabIndex = 1
        linenotify1.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        rangeValidator1.Actions.Add(linenotify1)
        rangeValidator1.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        rangeValidator1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        rangeValidator1.RequiredType = GetType(Decimal)
        Me._range.Validators.Add(rangeValidator1)
        Me._range.Value = "(Input numbers between 1 and 1000)"
        Me._includeList.Location = New System.Drawing.Point(123, 28)
        Me._includeList.Name = "_includeList"
        Me._includeList.Size = New System.Drawing.Size(286, 28)
        Me._includeList.TabIndex = 3
        linenotify2.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        includeListValidator1.Actions.Add(linenotify2)
        includeListValidator1.Candidates = New String() {"One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten"}
        Me._includeList.Validators.Add(includeListValidator1)
        Me._includeList.Value = "(Input number strings from 'One' to 'Ten')"
        Me._requiredType.Location = New System.Drawing.Point(123, 56)
        Me._requiredType.Name = "_requiredType"
        Me._requiredType.Size = New System.Drawing.Size(286, 28)
        Me._requiredType.TabIndex = 5
        linenotify3.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        requiredTypeValidator1.Actions.Add(linenotify3)
        requiredTypeValidator1.RequiredType = GetType(Decimal)
        Me._requiredType.Validators.Add(requiredTypeValidator1)
        Me._requiredType.Value = "(Input a decimal number)"
        Me._requiredField.Location = New System.Drawing.Point(123, 84)
        Me._requiredField.Name = "_requiredField"
        Me._requiredField.Size = New System.Drawing.Size(286, 28)
        Me._requiredField.TabIndex = 7
        linenotify4.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        requiredFieldValidator1.Actions.Add(linenotify4)
        Me._requiredField.Validators.Add(requiredFieldValidator1)
        Me._requiredField.Value = "(Check null Value)"
        Me._excludeList.Location = New System.Drawing.Point(123, 112)
        Me._excludeList.Name = "_excludeList"
        Me._excludeList.Size = New System.Drawing.Size(286, 28)
        Me._excludeList.TabIndex = 9
        linenotify5.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        excludeListValidator1.Actions.Add(linenotify5)
        excludeListValidator1.Candidates = New String() {"One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten"}
        Me._excludeList.Validators.Add(excludeListValidator1)
        Me._excludeList.Value = "(Input number strings Not from 'One' to 'Ten')"
        Me._compareValue.Location = New System.Drawing.Point(123, 140)
        Me._compareValue.Name = "_compareValue"
        Me._compareValue.Size = New System.Drawing.Size(286, 28)
        Me._compareValue.TabIndex = 11
        linenotify6.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        compareValueValidator1.Actions.Add(linenotify6)
        compareValueValidator1.ComparedValue = New Decimal(New Integer() {10, 0, 0, 0})
        compareValueValidator1.DifferenceValue = New Decimal(New Integer() {0, 0, 0, 0})
        compareValueValidator1.RequiredType = GetType(Decimal)
        Me._compareValue.Validators.Add(compareValueValidator1)
        Me._compareValue.Value = "(Input numbers bigger than 10)"
        Me._compareCell.Location = New System.Drawing.Point(123, 168)
        Me._compareCell.Name = "_compareCell"
        Me._compareCell.Size = New System.Drawing.Size(286, 28)
        Me._compareCell.TabIndex = 13
        linenotify7.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        compareCellValidator1.Actions.Add(linenotify7)
        compareCellValidator1.ComparedCellName = "_range"
        compareCellValidator1.DifferenceValue = New Decimal(New Integer() {0, 0, 0, 0})
        compareCellValidator1.RequiredType = GetType(Decimal)
        Me._compareCell.Validators.Add(compareCellValidator1)
        Me._compareCell.Value = "(Input numbers bigger the value of the top cell)"
        Me._pairChar.Location = New System.Drawing.Point(123, 196)
        Me._pairChar.Name = "_pairChar"
        Me._pairChar.Size = New System.Drawing.Size(286, 28)
        Me._pairChar.TabIndex = 15
        linenotify8.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        pairCharValidator1.Actions.Add(linenotify8)
        pairCharValidator1.PairChars.Add(New GrapeCity.Win.MultiRow.PairChar("("c, ")"c))
        Me._pairChar.Validators.Add(pairCharValidator1)
        Me._pairChar.Value = "('(' and ')' must match pair)"
        Me._surrogateChar.Location = New System.Drawing.Point(123, 224)
        Me._surrogateChar.Name = "_surrogateChar"
        Me._surrogateChar.Size = New System.Drawing.Size(286, 28)
        Me._surrogateChar.TabIndex = 17
        linenotify9.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        surrogateCharValidator1.Actions.Add(linenotify9)
        Me._surrogateChar.Validators.Add(surrogateCharValidator1)
        Me._surrogateChar.Value = "Input a surrogate char"
        Me._regularExpression.Location = New System.Drawing.Point(123, 252)
        Me._regularExpression.Name = "_regularExpression"
        Me._regularExpression.Size = New System.Drawing.Size(286, 28)
        Me._regularExpression.TabIndex = 19
        linenotify10.DoActionReason = CType(33, GrapeCity.Win.MultiRow.ValidateReasons)
        regularExpressionValidator1.Actions.Add(linenotify10)
        regularExpressionValidator1.Expression = "http(s)?://([\w-]+\.)+[\w-]+(/[\w- ./?%&=]*)?"
        Me._regularExpression.Validators.Add(regularExpressionValidator1)
        Me._regularExpression.Value = "Input an Internet URL"
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell1.ShowIndicator = False
        Me.rowHeaderCell1.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.Value = "RangeValidator"
        Me.rowHeaderCell1.ValueFormat = ""
        Me.rowHeaderCell2.Location = New System.Drawing.Point(0, 28)
        Me.rowHeaderCell2.Name = "rowHeaderCell2"
        Me.rowHeaderCell2.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell2.ShowIndicator = False
        Me.rowHeaderCell2.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell2.TabIndex = 2
        Me.rowHeaderCell2.Value = "IncludeListValidator"
        Me.rowHeaderCell2.ValueFormat = ""
        Me.rowHeaderCell3.Location = New System.Drawing.Point(0, 56)
        Me.rowHeaderCell3.Name = "rowHeaderCell3"
        Me.rowHeaderCell3.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell3.ShowIndicator = False
        Me.rowHeaderCell3.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell3.TabIndex = 4
        Me.rowHeaderCell3.Value = "RequiredTypeValidator"
        Me.rowHeaderCell3.ValueFormat = ""
        Me.rowHeaderCell4.Location = New System.Drawing.Point(0, 84)
        Me.rowHeaderCell4.Name = "rowHeaderCell4"
        Me.rowHeaderCell4.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell4.ShowIndicator = False
        Me.rowHeaderCell4.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell4.TabIndex = 6
        Me.rowHeaderCell4.Value = "RequiredFieldValidator"
        Me.rowHeaderCell4.ValueFormat = ""
        Me.rowHeaderCell5.Location = New System.Drawing.Point(0, 112)
        Me.rowHeaderCell5.Name = "rowHeaderCell5"
        Me.rowHeaderCell5.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell5.ShowIndicator = False
        Me.rowHeaderCell5.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell5.TabIndex = 8
        Me.rowHeaderCell5.Value = "ExcludeListValidator"
        Me.rowHeaderCell5.ValueFormat = ""
        Me.rowHeaderCell6.Location = New System.Drawing.Point(0, 140)
        Me.rowHeaderCell6.Name = "rowHeaderCell6"
        Me.rowHeaderCell6.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell6.ShowIndicator = False
        Me.rowHeaderCell6.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell6.TabIndex = 10
        Me.rowHeaderCell6.Value = "CompareValueValidator"
        Me.rowHeaderCell6.ValueFormat = ""
        Me.rowHeaderCell7.Location = New System.Drawing.Point(0, 168)
        Me.rowHeaderCell7.Name = "rowHeaderCell7"
        Me.rowHeaderCell7.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell7.ShowIndicator = False
        Me.rowHeaderCell7.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell7.TabIndex = 12
        Me.rowHeaderCell7.Value = "CompareCellValidator"
        Me.rowHeaderCell7.ValueFormat = ""
        Me.rowHeaderCell8.Location = New System.Drawing.Point(0, 196)
        Me.rowHeaderCell8.Name = "rowHeaderCell8"
        Me.rowHeaderCell8.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell8.ShowIndicator = False
        Me.rowHeaderCell8.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell8.TabIndex = 14
        Me.rowHeaderCell8.Value = "PairCharValidator"
        Me.rowHeaderCell8.ValueFormat = ""
        Me.rowHeaderCell9.Location = New System.Drawing.Point(0, 224)
        Me.rowHeaderCell9.Name = "rowHeaderCell9"
        Me.rowHeaderCell9.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell9.ShowIndicator = False
        Me.rowHeaderCell9.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell9.TabIndex = 16
        Me.rowHeaderCell9.Value = "SurrogateCharValidator"
        Me.rowHeaderCell9.ValueFormat = ""
        Me.rowHeaderCell10.Location = New System.Drawing.Point(0, 252)
        Me.rowHeaderCell10.Name = "rowHeaderCell10"
        Me.rowHeaderCell10.SelectionMode = CType(1, GrapeCity.Win.MultiRow.MultiRowSelectionMode)
        Me.rowHeaderCell10.ShowIndicator = False
        Me.rowHeaderCell10.Size = New System.Drawing.Size(123, 28)
        Me.rowHeaderCell10.TabIndex = 18
        Me.rowHeaderCell10.Value = "RegularExpressionValidator"
        Me.rowHeaderCell10.ValueFormat = ""
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Height = 25
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.columnHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(123, 25)
        Me.columnHeaderCell1.TabIndex = 0
        Me.columnHeaderCell1.Value = "Validators"
        Me.columnHeaderCell2.Location = New System.Drawing.Point(123, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(286, 25)
        Me.columnHeaderCell2.TabIndex = 1
        Me.columnHeaderCell2.Value = "Input values that meet the conditions"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        cellstyle1.BackColor = System.Drawing.SystemColors.Control
        cellstyle1.Border = border1
        cellstyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        cellstyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellstyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle1.ForeColor = System.Drawing.SystemColors.WindowText
        cellstyle1.Format = ""
        cellstyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        cellstyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellstyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellstyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellstyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        cellstyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        cellstyle1.Margin = New System.Windows.Forms.Padding(0)
        cellstyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        cellstyle1.Padding = New System.Windows.Forms.Padding(0)
        cellstyle1.PatternColor = System.Drawing.SystemColors.WindowText
        cellstyle1.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        cellstyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellstyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellstyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        cellstyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellstyle1.TextAngle = 0.0!
        cellstyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        cellstyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellstyle1.TextIndent = 0
        cellstyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False
        cellstyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False
        cellstyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeadersDefaultHeaderCellStyle = cellstyle1
        cellstyle2.BackColor = System.Drawing.SystemColors.Control
        cellstyle2.Border = border2
        cellstyle2.DisabledBackColor = System.Drawing.SystemColors.Control
        cellstyle2.DisabledForeColor = System.Drawing.SystemColors.GrayText
        cellstyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle2.ForeColor = System.Drawing.SystemColors.WindowText
        cellstyle2.Format = ""
        cellstyle2.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        cellstyle2.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        cellstyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        cellstyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cellstyle2.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        cellstyle2.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        cellstyle2.Margin = New System.Windows.Forms.Padding(0)
        cellstyle2.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        cellstyle2.Padding = New System.Windows.Forms.Padding(0)
        cellstyle2.PatternColor = System.Drawing.SystemColors.WindowText
        cellstyle2.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        cellstyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        cellstyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        cellstyle2.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        cellstyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        cellstyle2.TextAngle = 0.0!
        cellstyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        cellstyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        cellstyle2.TextIndent = 0
        cellstyle2.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False
        cellstyle2.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False
        cellstyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultHeaderCellStyle = cellstyle2
        Me.Width = 409

    End Sub

#End Region

    Private _range As GrapeCity.Win.MultiRow.TextBoxCell
    Private _includeList As GrapeCity.Win.MultiRow.TextBoxCell
    Private _requiredType As GrapeCity.Win.MultiRow.TextBoxCell
    Private _requiredField As GrapeCity.Win.MultiRow.TextBoxCell
    Private _excludeList As GrapeCity.Win.MultiRow.TextBoxCell
    Private _compareValue As GrapeCity.Win.MultiRow.TextBoxCell
    Private _compareCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private _pairChar As GrapeCity.Win.MultiRow.TextBoxCell
    Private _surrogateChar As GrapeCity.Win.MultiRow.TextBoxCell
    Private _regularExpression As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell2 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell3 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell4 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell5 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell6 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell7 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell8 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell9 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell10 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
End Class
End Namespace
