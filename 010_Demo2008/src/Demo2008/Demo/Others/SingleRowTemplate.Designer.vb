Namespace Demo2008.Demo.Others
Partial Public NotInheritable Class SingleRowTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer = Nothing

    'Template をオーバーライドし、コンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    Private Sub InitializeComponent()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell2 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell4 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell6 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell8 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell13 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell14 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.labelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.textBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell3 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell10 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell5 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell7 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell9 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell10 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell11 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell8 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell12 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.textBoxCell9 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.imageCell1 = New GrapeCity.Win.MultiRow.ImageCell()
        Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell2 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.Silver
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell3)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell4)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell5)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell5)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell6)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell7)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell8)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell9)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell6)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell10)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell7)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell11)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell8)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell12)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell9)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell13)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell10)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell14)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.imageCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell1)
        Me.Row.Height = 251
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell1.Location = New System.Drawing.Point(8, 8)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell1.ShowIndicator = False
        Me.rowHeaderCell1.Size = New System.Drawing.Size(90, 25)
        Dim RoundedBorder1 As New GrapeCity.Win.MultiRow.RoundedBorder()
        RoundedBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder1.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder1.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder1.TopLeftCornerRadius = 0.4!
        Dim CellStyle1 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle1.Border = RoundedBorder1
        CellStyle1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell1.Style = CellStyle1
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.Value = "EmployeeId:"
        '
        'rowHeaderCell2
        '
        Me.rowHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell2.Location = New System.Drawing.Point(8, 33)
        Me.rowHeaderCell2.Name = "rowHeaderCell2"
        Me.rowHeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell2.ShowIndicator = False
        Me.rowHeaderCell2.Size = New System.Drawing.Size(90, 25)
        Dim Border2 As New GrapeCity.Win.MultiRow.Border()
        Border2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        Border2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle2 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle2.Border = Border2
        CellStyle2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell2.Style = CellStyle2
        Me.rowHeaderCell2.TabIndex = 2
        Me.rowHeaderCell2.Value = "UserName:"
        '
        'rowHeaderCell4
        '
        Me.rowHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell4.Location = New System.Drawing.Point(8, 58)
        Me.rowHeaderCell4.Name = "rowHeaderCell4"
        Me.rowHeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell4.ShowIndicator = False
        Me.rowHeaderCell4.Size = New System.Drawing.Size(90, 25)
        Dim Border3 As New GrapeCity.Win.MultiRow.Border()
        Border3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border3.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        Border3.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle3 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle3.Border = Border3
        CellStyle3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell4.Style = CellStyle3
        Me.rowHeaderCell4.TabIndex = 6
        Me.rowHeaderCell4.Value = "Company:"
        '
        'rowHeaderCell6
        '
        Me.rowHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell6.Location = New System.Drawing.Point(8, 83)
        Me.rowHeaderCell6.Name = "rowHeaderCell6"
        Me.rowHeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell6.ShowIndicator = False
        Me.rowHeaderCell6.Size = New System.Drawing.Size(90, 25)
        Dim Border4 As New GrapeCity.Win.MultiRow.Border()
        Border4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        Border4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle4 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle4.Border = Border4
        CellStyle4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell6.Style = CellStyle4
        Me.rowHeaderCell6.TabIndex = 10
        Me.rowHeaderCell6.Value = "EmployedDate:"
        '
        'rowHeaderCell8
        '
        Me.rowHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell8.Location = New System.Drawing.Point(8, 108)
        Me.rowHeaderCell8.Name = "rowHeaderCell8"
        Me.rowHeaderCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell8.ShowIndicator = False
        Me.rowHeaderCell8.Size = New System.Drawing.Size(90, 75)
        Dim Border5 As New GrapeCity.Win.MultiRow.Border()
        Border5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border5.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        Border5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle5 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle5.Border = Border5
        CellStyle5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell8.Style = CellStyle5
        Me.rowHeaderCell8.TabIndex = 14
        Me.rowHeaderCell8.Value = "Address:"
        '
        'rowHeaderCell13
        '
        Me.rowHeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell13.Location = New System.Drawing.Point(8, 183)
        Me.rowHeaderCell13.Name = "rowHeaderCell13"
        Me.rowHeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell13.ShowIndicator = False
        Me.rowHeaderCell13.Size = New System.Drawing.Size(90, 60)
        Dim RoundedBorder2 As New GrapeCity.Win.MultiRow.RoundedBorder()
        RoundedBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder2.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder2.BottomLeftCornerRadius = 0.2!
        RoundedBorder2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle6 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle6.Border = RoundedBorder2
        CellStyle6.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell13.Style = CellStyle6
        Me.rowHeaderCell13.TabIndex = 23
        Me.rowHeaderCell13.Value = "Details:"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.DataField = "EmployeeId"
        Me.textBoxCell1.Location = New System.Drawing.Point(98, 8)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(369, 25)
        Dim CellStyle7 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle7.BackColor = System.Drawing.Color.White
        Dim Border6 As New GrapeCity.Win.MultiRow.Border()
        Border6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border6.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border6.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        CellStyle7.Border = Border6
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.textBoxCell1.Style = CellStyle7
        Me.textBoxCell1.TabIndex = 1
        '
        'rowHeaderCell14
        '
        Me.rowHeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell14.Location = New System.Drawing.Point(467, 8)
        Me.rowHeaderCell14.Name = "rowHeaderCell14"
        Me.rowHeaderCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell14.ShowIndicator = False
        Me.rowHeaderCell14.Size = New System.Drawing.Size(174, 25)
        Dim RoundedBorder3 As New GrapeCity.Win.MultiRow.RoundedBorder()
        RoundedBorder3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder3.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder3.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder3.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder3.TopRightCornerRadius = 0.4!
        Dim CellStyle8 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle8.Border = RoundedBorder3
        CellStyle8.Padding = New System.Windows.Forms.Padding(0)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell14.Style = CellStyle8
        Me.rowHeaderCell14.TabIndex = 25
        Me.rowHeaderCell14.Value = "Photo:"
        '
        'labelCell1
        '
        Me.labelCell1.Location = New System.Drawing.Point(467, 218)
        Me.labelCell1.Name = "labelCell1"
        Me.labelCell1.Selectable = False
        Me.labelCell1.Size = New System.Drawing.Size(174, 25)
        Dim RoundedBorder4 As New GrapeCity.Win.MultiRow.RoundedBorder()
        RoundedBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder4.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder4.BottomRightCornerRadius = 0.4!
        RoundedBorder4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        Dim CellStyle9 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle9.BackColor = System.Drawing.SystemColors.Control
        CellStyle9.Border = RoundedBorder4
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.labelCell1.Style = CellStyle9
        Me.labelCell1.TabIndex = 27
        '
        'textBoxCell2
        '
        Me.textBoxCell2.DataField = "UserName"
        Me.textBoxCell2.Location = New System.Drawing.Point(98, 33)
        Me.textBoxCell2.Name = "textBoxCell2"
        Me.textBoxCell2.Size = New System.Drawing.Size(140, 25)
        Dim CellStyle10 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle10.BackColor = System.Drawing.Color.White
        Me.textBoxCell2.Style = CellStyle10
        Me.textBoxCell2.TabIndex = 3
        '
        'rowHeaderCell3
        '
        Me.rowHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell3.Location = New System.Drawing.Point(238, 33)
        Me.rowHeaderCell3.Name = "rowHeaderCell3"
        Me.rowHeaderCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell3.ShowIndicator = False
        Me.rowHeaderCell3.Size = New System.Drawing.Size(89, 25)
        Dim Border7 As New GrapeCity.Win.MultiRow.Border()
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle11 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle11.Border = Border7
        CellStyle11.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell3.Style = CellStyle11
        Me.rowHeaderCell3.TabIndex = 4
        Me.rowHeaderCell3.Value = "Initials:"
        '
        'textBoxCell3
        '
        Me.textBoxCell3.DataField = "Initials"
        Me.textBoxCell3.Location = New System.Drawing.Point(327, 33)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(140, 25)
        Dim CellStyle12 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle12.BackColor = System.Drawing.Color.White
        Me.textBoxCell3.Style = CellStyle12
        Me.textBoxCell3.TabIndex = 5
        '
        'textBoxCell10
        '
        Me.textBoxCell10.Location = New System.Drawing.Point(98, 183)
        Me.textBoxCell10.Name = "textBoxCell10"
        Me.textBoxCell10.Size = New System.Drawing.Size(369, 60)
        Dim Border8 As New GrapeCity.Win.MultiRow.Border()
        Border8.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        Border8.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border8.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Border8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle13 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle13.BackColor = System.Drawing.Color.White
        CellStyle13.Border = Border8
        Me.textBoxCell10.Style = CellStyle13
        Me.textBoxCell10.TabIndex = 24
        '
        'textBoxCell4
        '
        Me.textBoxCell4.DataField = "Company"
        Me.textBoxCell4.Location = New System.Drawing.Point(98, 58)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(140, 25)
        Dim CellStyle14 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle14.BackColor = System.Drawing.Color.White
        Me.textBoxCell4.Style = CellStyle14
        Me.textBoxCell4.TabIndex = 7
        '
        'rowHeaderCell5
        '
        Me.rowHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell5.Location = New System.Drawing.Point(238, 58)
        Me.rowHeaderCell5.Name = "rowHeaderCell5"
        Me.rowHeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell5.ShowIndicator = False
        Me.rowHeaderCell5.Size = New System.Drawing.Size(89, 25)
        Dim Border9 As New GrapeCity.Win.MultiRow.Border()
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle15 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle15.Border = Border9
        CellStyle15.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell5.Style = CellStyle15
        Me.rowHeaderCell5.TabIndex = 8
        Me.rowHeaderCell5.Value = "Department:"
        '
        'textBoxCell5
        '
        Me.textBoxCell5.DataField = "Department"
        Me.textBoxCell5.Location = New System.Drawing.Point(327, 58)
        Me.textBoxCell5.Name = "textBoxCell5"
        Me.textBoxCell5.Size = New System.Drawing.Size(140, 25)
        Dim CellStyle16 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle16.BackColor = System.Drawing.Color.White
        Me.textBoxCell5.Style = CellStyle16
        Me.textBoxCell5.TabIndex = 9
        '
        'rowHeaderCell7
        '
        Me.rowHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell7.Location = New System.Drawing.Point(238, 83)
        Me.rowHeaderCell7.Name = "rowHeaderCell7"
        Me.rowHeaderCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell7.ShowIndicator = False
        Me.rowHeaderCell7.Size = New System.Drawing.Size(89, 25)
        Dim Border10 As New GrapeCity.Win.MultiRow.Border()
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle17 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle17.Border = Border10
        CellStyle17.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell7.Style = CellStyle17
        Me.rowHeaderCell7.TabIndex = 12
        Me.rowHeaderCell7.Value = "Birthday:"
        '
        'textBoxCell6
        '
        Me.textBoxCell6.DataField = "Address1"
        Me.textBoxCell6.Location = New System.Drawing.Point(175, 108)
        Me.textBoxCell6.Name = "textBoxCell6"
        Me.textBoxCell6.Size = New System.Drawing.Size(292, 25)
        Dim CellStyle18 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle18.BackColor = System.Drawing.Color.White
        Me.textBoxCell6.Style = CellStyle18
        Me.textBoxCell6.TabIndex = 16
        '
        'rowHeaderCell9
        '
        Me.rowHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell9.Location = New System.Drawing.Point(98, 108)
        Me.rowHeaderCell9.Name = "rowHeaderCell9"
        Me.rowHeaderCell9.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell9.ShowIndicator = False
        Me.rowHeaderCell9.Size = New System.Drawing.Size(78, 25)
        Dim Border11 As New GrapeCity.Win.MultiRow.Border()
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle19 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle19.Border = Border11
        CellStyle19.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell9.Style = CellStyle19
        Me.rowHeaderCell9.TabIndex = 15
        Me.rowHeaderCell9.Value = "Address1:"
        '
        'textBoxCell7
        '
        Me.textBoxCell7.DataField = "Address2"
        Me.textBoxCell7.Location = New System.Drawing.Point(175, 133)
        Me.textBoxCell7.Name = "textBoxCell7"
        Me.textBoxCell7.Size = New System.Drawing.Size(292, 25)
        Dim CellStyle20 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle20.BackColor = System.Drawing.Color.White
        Me.textBoxCell7.Style = CellStyle20
        Me.textBoxCell7.TabIndex = 18
        '
        'rowHeaderCell10
        '
        Me.rowHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell10.Location = New System.Drawing.Point(98, 133)
        Me.rowHeaderCell10.Name = "rowHeaderCell10"
        Me.rowHeaderCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell10.ShowIndicator = False
        Me.rowHeaderCell10.Size = New System.Drawing.Size(78, 25)
        Dim Border12 As New GrapeCity.Win.MultiRow.Border()
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle21 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle21.Border = Border12
        CellStyle21.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell10.Style = CellStyle21
        Me.rowHeaderCell10.TabIndex = 17
        Me.rowHeaderCell10.Value = "Address2:"
        '
        'rowHeaderCell11
        '
        Me.rowHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell11.Location = New System.Drawing.Point(98, 158)
        Me.rowHeaderCell11.Name = "rowHeaderCell11"
        Me.rowHeaderCell11.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell11.ShowIndicator = False
        Me.rowHeaderCell11.Size = New System.Drawing.Size(78, 25)
        Dim Border13 As New GrapeCity.Win.MultiRow.Border()
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle22 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle22.Border = Border13
        CellStyle22.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell11.Style = CellStyle22
        Me.rowHeaderCell11.TabIndex = 19
        Me.rowHeaderCell11.Value = "PhoneNo:"
        '
        'textBoxCell8
        '
        Me.textBoxCell8.DataField = "PhoneNo"
        Me.textBoxCell8.Location = New System.Drawing.Point(175, 158)
        Me.textBoxCell8.Name = "textBoxCell8"
        Me.textBoxCell8.Size = New System.Drawing.Size(120, 25)
        Dim CellStyle23 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle23.BackColor = System.Drawing.Color.White
        Me.textBoxCell8.Style = CellStyle23
        Me.textBoxCell8.TabIndex = 20
        '
        'rowHeaderCell12
        '
        Me.rowHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell12.Location = New System.Drawing.Point(295, 158)
        Me.rowHeaderCell12.Name = "rowHeaderCell12"
        Me.rowHeaderCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.rowHeaderCell12.ShowIndicator = False
        Me.rowHeaderCell12.Size = New System.Drawing.Size(78, 25)
        Dim Border14 As New GrapeCity.Win.MultiRow.Border()
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle24 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle24.Border = Border14
        CellStyle24.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rowHeaderCell12.Style = CellStyle24
        Me.rowHeaderCell12.TabIndex = 21
        Me.rowHeaderCell12.Value = "ExtNo:"
        '
        'textBoxCell9
        '
        Me.textBoxCell9.DataField = "ExtNo"
        Me.textBoxCell9.Location = New System.Drawing.Point(373, 158)
        Me.textBoxCell9.Name = "textBoxCell9"
        Me.textBoxCell9.Size = New System.Drawing.Size(94, 25)
        Dim CellStyle25 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle25.BackColor = System.Drawing.Color.White
        Me.textBoxCell9.Style = CellStyle25
        Me.textBoxCell9.TabIndex = 22
        '
        'imageCell1
        '
        Me.imageCell1.DataField = "Photo"
        Me.imageCell1.ImageLayout = GrapeCity.Win.MultiRow.ImageCellLayout.Zoom
        Me.imageCell1.Location = New System.Drawing.Point(467, 33)
        Me.imageCell1.Name = "imageCell1"
        Me.imageCell1.Size = New System.Drawing.Size(174, 185)
        Dim RoundedBorder5 As New GrapeCity.Win.MultiRow.RoundedBorder()
        RoundedBorder5.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        RoundedBorder5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        RoundedBorder5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver)
        Dim CellStyle26 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle26.BackColor = System.Drawing.SystemColors.Control
        CellStyle26.Border = RoundedBorder5
        CellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle26.SelectionBackColor = System.Drawing.Color.White
        Me.imageCell1.Style = CellStyle26
        Me.imageCell1.TabIndex = 26
        '
        'dateTimePickerCell1
        '
        Me.dateTimePickerCell1.DataField = "EmployedDate"
        Me.dateTimePickerCell1.Location = New System.Drawing.Point(98, 83)
        Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
        Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
        Me.dateTimePickerCell1.Size = New System.Drawing.Size(140, 25)
        Dim CellStyle27 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle27.BackColor = System.Drawing.Color.White
        Me.dateTimePickerCell1.Style = CellStyle27
        Me.dateTimePickerCell1.TabIndex = 11
        '
        'dateTimePickerCell2
        '
        Me.dateTimePickerCell2.DataField = "Birthday"
        Me.dateTimePickerCell2.Location = New System.Drawing.Point(327, 83)
        Me.dateTimePickerCell2.Name = "dateTimePickerCell2"
        Me.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways
        Me.dateTimePickerCell2.Size = New System.Drawing.Size(140, 25)
        Dim CellStyle28 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle28.BackColor = System.Drawing.Color.White
        Me.dateTimePickerCell2.Style = CellStyle28
        Me.dateTimePickerCell2.TabIndex = 13
        '
        'SingleRowTemplate
        '
        Dim Border15 As New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As New GrapeCity.Win.MultiRow.CellStyle()
        CellStyle29.BackColor = System.Drawing.SystemColors.Control
        CellStyle29.Border = Border15
        CellStyle29.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle29.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle29.Format = ""
        CellStyle29.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.None
        CellStyle29.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None
        CellStyle29.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle29.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal
        CellStyle29.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None
        CellStyle29.Margin = New System.Windows.Forms.Padding(0)
        CellStyle29.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle29.Padding = New System.Windows.Forms.Padding(0)
        CellStyle29.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle29.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None
        CellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle29.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle29.TextAngle = 0!
        CellStyle29.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle29.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle29.TextIndent = 0
        CellStyle29.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle29.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle29.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowsDefaultHeaderCellStyle = CellStyle29
        Me.Width = 648

    End Sub
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell2 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell4 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell6 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell8 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell13 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell14 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private labelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Private textBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell3 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell10 As GrapeCity.Win.MultiRow.TextBoxCell
    Private textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell5 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell7 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell9 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell10 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private rowHeaderCell11 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell8 As GrapeCity.Win.MultiRow.TextBoxCell
    Private rowHeaderCell12 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private textBoxCell9 As GrapeCity.Win.MultiRow.TextBoxCell
    Private imageCell1 As GrapeCity.Win.MultiRow.ImageCell
    Private dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private dateTimePickerCell2 As GrapeCity.Win.MultiRow.DateTimePickerCell

End Class
End Namespace
