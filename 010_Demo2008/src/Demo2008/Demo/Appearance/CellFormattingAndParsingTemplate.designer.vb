Namespace Demo2008.Demo.Appearance
<System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class CellFormattingAndParsingTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    ''' <summary>
    ''' The designer variable used with the TemplateDesigner.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary> 
    ''' Clean up any resources being used. 
    ''' </summary> 
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param> 
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (Me.components IsNot Nothing) Then
            Me.components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "GrapeCity MultiRow Template Designer generated code - do not modify"

    ''' <summary> 
    ''' The MultiRow designer supported method - do not modify 
    ''' the contents of this method with the code editor. 
    ''' </summary> 
    Private Sub InitializeComponent()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.genderText = New GrapeCity.Win.MultiRow.ComboBoxCell()
        Me.genderColor = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.genderText)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.genderColor)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.cornerHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 39
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(50, 39)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.cornerHeaderCell1.Style = CellStyle2
        Me.cornerHeaderCell1.TabIndex = 0
        Me.columnHeaderCell1.Location = New System.Drawing.Point(50, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(70, 39)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = CellStyle3
        Me.columnHeaderCell1.TabIndex = 1
        Me.columnHeaderCell1.Value = "FirstName"
        Me.columnHeaderCell2.Location = New System.Drawing.Point(120, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(70, 39)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = CellStyle4
        Me.columnHeaderCell2.TabIndex = 2
        Me.columnHeaderCell2.Value = "FamilyName"
        Me.columnHeaderCell3.Location = New System.Drawing.Point(190, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(130, 39)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = CellStyle5
        Me.columnHeaderCell3.TabIndex = 3
        Me.columnHeaderCell3.Value = "Gender(Formatted Text)"
        Me.columnHeaderCell4.Location = New System.Drawing.Point(320, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(131, 39)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = CellStyle6
        Me.columnHeaderCell4.TabIndex = 4
        Me.columnHeaderCell4.Value = "Gender(Formatted BackColor)"
        Me.columnHeaderCell5.Location = New System.Drawing.Point(451, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(155, 39)
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = CellStyle12
        Me.columnHeaderCell5.TabIndex = 5
        Me.columnHeaderCell5.Value = "Gender(Underlying Value)"
        Me.textBoxCell1.DataField = "FirstName"
        Me.textBoxCell1.Location = New System.Drawing.Point(50, 0)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(70, 21)
        Me.textBoxCell1.TabIndex = 1
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(50, 21)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = CellStyle9
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.textBoxCell2.DataField = "FamilyName"
        Me.textBoxCell2.Location = New System.Drawing.Point(120, 0)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(70, 21)
        Me.textBoxCell2.TabIndex = 2
        Me.genderText.DataField = "Gender"
        Me.genderText.HighlightText = True
        Me.genderText.Items.AddRange(New Object() {"Male", "Female"})
        Me.genderText.Location = New System.Drawing.Point(190, 0)
        Me.genderText.Name = "genderText"
        Me.genderText.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.genderText.Size = New System.Drawing.Size(130, 21)
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.genderText.Style = CellStyle13
        Me.genderText.TabIndex = 3
        Me.genderColor.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.genderColor.DataField = "Gender"
        Me.genderColor.FalseValue = "F"
        Me.genderColor.Location = New System.Drawing.Point(320, 0)
        Me.genderColor.Name = "genderColor"
        Me.genderColor.Size = New System.Drawing.Size(131, 21)
        Me.genderColor.Style = CellStyle10
        Me.genderColor.TabIndex = 4
        Me.genderColor.TrueValue = "M"
        Me.textBoxCell3.DataField = "Gender"
        Me.textBoxCell3.Location = New System.Drawing.Point(451, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.ReadOnly = True
        Me.textBoxCell3.Size = New System.Drawing.Size(155, 21)
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell3.Style = CellStyle11
        Me.textBoxCell3.TabIndex = 5
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle1.BackColor = System.Drawing.SystemColors.Control
        CellStyle1.Border = Border1
        CellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle1.Format = ""
        CellStyle1.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle1.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None
        CellStyle1.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Disabled
        CellStyle1.Margin = New System.Windows.Forms.Padding(0)
        CellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle1.Padding = New System.Windows.Forms.Padding(0)
        CellStyle1.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle1.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle1.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Disabled
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle1.TextAngle = 0.0!
        CellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal
        CellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle1.TextIndent = 0
        CellStyle1.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeadersDefaultHeaderCellStyle = CellStyle1
        CellStyle7.BackColor = System.Drawing.SystemColors.Control
        CellStyle7.Border = Border2
        CellStyle7.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle7.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle7.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle7.Format = ""
        CellStyle7.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Vertical
        CellStyle7.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle7.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle7.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None
        CellStyle7.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Disabled
        CellStyle7.Margin = New System.Windows.Forms.Padding(0)
        CellStyle7.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle7.Padding = New System.Windows.Forms.Padding(0)
        CellStyle7.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle7.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle7.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Disabled
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle7.TextAngle = 0.0!
        CellStyle7.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal
        CellStyle7.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle7.TextIndent = 0
        CellStyle7.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle7.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle7.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = CellStyle7
        Me.Width = 606

    End Sub


#End Region

    Public Sub New()
        MyBase.New()

        ' This call is required by the TemplateDesigner.
        InitializeComponent()

    End Sub

    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private genderText As GrapeCity.Win.MultiRow.ComboBoxCell
    Private columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private genderColor As GrapeCity.Win.MultiRow.CheckBoxCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
End Class
End Namespace
