Namespace Demo2008.Demo.Layout
Partial Public NotInheritable Class DenpyoTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder1 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder2 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder3 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder4 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder5 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder6 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder7 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder8 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder9 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border37 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border38 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder10 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder11 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle53 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle54 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.labelCell3 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.headerCell36 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell2 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell3 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell4 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.rowHeaderCell5 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.labelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell4 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell2 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.labelCell5 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell6 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.labelCell7 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.dateTimePickerCell3 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell4 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell5 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.dateTimePickerCell6 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.textBoxCell18 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell19 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell20 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell8 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell21 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell6 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.radioGroupCell1 = New GrapeCity.Win.MultiRow.RadioGroupCell()
        Me.headerCell9 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell10 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell13 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell22 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell14 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell23 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell24 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell25 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell26 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell27 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell28 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell29 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell30 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell31 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell32 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell33 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell34 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell35 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell36 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell37 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell38 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell39 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell40 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell41 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell42 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell43 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell44 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell7 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.textBoxCell46 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell8 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.headerCell16 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell48 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell49 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell7 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.headerCell17 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell18 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell50 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell9 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.textBoxCell52 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.dateTimePickerCell10 = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.headerCell20 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell54 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell55 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell57 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell58 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell60 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell59 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell61 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell62 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell8 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.headerCell21 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell66 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell22 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell23 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell24 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell25 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell26 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell27 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell28 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell29 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell30 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell67 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell68 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell69 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell70 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell71 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell72 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell73 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell74 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell75 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell76 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell31 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell32 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell33 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell77 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell78 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell79 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell80 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell81 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell82 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell34 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell35 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell83 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.headerCell37 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.textBoxCell84 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell85 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell86 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell64 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell65 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.radioGroupCell2 = New GrapeCity.Win.MultiRow.RadioGroupCell()
        Me.radioGroupCell3 = New GrapeCity.Win.MultiRow.RadioGroupCell()
        Me.radioGroupCell4 = New GrapeCity.Win.MultiRow.RadioGroupCell()
        Me.radioGroupCell5 = New GrapeCity.Win.MultiRow.RadioGroupCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell36)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell18)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell19)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell20)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell8)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell21)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.radioGroupCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell9)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell10)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell13)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell22)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell14)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell23)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell24)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell25)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell26)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell27)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell28)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell29)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell30)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell31)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell32)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell33)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell34)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell35)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell36)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell37)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell38)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell39)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell40)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell41)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell42)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell43)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell44)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell46)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell8)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell16)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell48)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell49)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell17)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell18)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell50)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell9)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell52)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.dateTimePickerCell10)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell20)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell54)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell55)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell57)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell58)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell60)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell59)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell61)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell62)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell8)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell21)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell66)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell22)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell23)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell24)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell25)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell26)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell27)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell28)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell29)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell30)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell67)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell68)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell69)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell70)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell71)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell72)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell73)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell74)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell75)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell76)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell31)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell32)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell33)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell77)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell78)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell79)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell80)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell81)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell82)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell34)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell35)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell83)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell37)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell84)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell85)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell86)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell64)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.textBoxCell65)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.radioGroupCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.radioGroupCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.radioGroupCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.radioGroupCell5)
        Me.Row.Height = 487
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 40
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Visible = False
        '
        'labelCell3
        '
        Me.labelCell3.Location = New System.Drawing.Point(357, 16)
        Me.labelCell3.Name = "labelCell3"
        Me.labelCell3.Size = New System.Drawing.Size(440, 24)
        CellStyle1.Border = Border1
        CellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold)
        Me.labelCell3.Style = CellStyle1
        Me.labelCell3.TabIndex = 1
        Me.labelCell3.Value = "Apply table"
        '
        'headerCell36
        '
        Me.headerCell36.Location = New System.Drawing.Point(712, 49)
        Me.headerCell36.Name = "headerCell36"
        Me.headerCell36.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell36.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell36.Size = New System.Drawing.Size(112, 20)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle2.Border = Border2
        CellStyle2.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle2.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell36.Style = CellStyle2
        Me.headerCell36.TabIndex = 142
        Me.headerCell36.Value = "PhoneNo"
        '
        'textBoxCell1
        '
        Me.textBoxCell1.Location = New System.Drawing.Point(128, 109)
        Me.textBoxCell1.Name = "textBoxCell1"
        Me.textBoxCell1.Size = New System.Drawing.Size(105, 21)
        Me.textBoxCell1.TabIndex = 6
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(9, 77)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell1.ShowIndicator = False
        Me.rowHeaderCell1.Size = New System.Drawing.Size(85, 242)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder1.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder1.BottomLeftCornerRadius = 0.2!
        RoundedBorder1.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder1.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder1.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder1.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder1.TopLeftCornerRadius = 0.2!
        CellStyle3.Border = RoundedBorder1
        CellStyle3.Padding = New System.Windows.Forms.Padding(0, 20, 0, 20)
        CellStyle3.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle3.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle3.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.rowHeaderCell1.Style = CellStyle3
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.Value = "Relations and personal details"
        '
        'rowHeaderCell2
        '
        Me.rowHeaderCell2.Location = New System.Drawing.Point(33, 77)
        Me.rowHeaderCell2.Name = "rowHeaderCell2"
        Me.rowHeaderCell2.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell2.ShowIndicator = False
        Me.rowHeaderCell2.Size = New System.Drawing.Size(95, 32)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle4.Border = Border3
        Me.rowHeaderCell2.Style = CellStyle4
        Me.rowHeaderCell2.TabIndex = 1
        Me.rowHeaderCell2.Value = "Category"
        '
        'rowHeaderCell3
        '
        Me.rowHeaderCell3.Location = New System.Drawing.Point(33, 109)
        Me.rowHeaderCell3.Name = "rowHeaderCell3"
        Me.rowHeaderCell3.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell3.ShowIndicator = False
        Me.rowHeaderCell3.Size = New System.Drawing.Size(95, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle5.Border = Border4
        Me.rowHeaderCell3.Style = CellStyle5
        Me.rowHeaderCell3.TabIndex = 2
        Me.rowHeaderCell3.Value = "Consort"
        '
        'rowHeaderCell4
        '
        Me.rowHeaderCell4.Location = New System.Drawing.Point(33, 130)
        Me.rowHeaderCell4.Name = "rowHeaderCell4"
        Me.rowHeaderCell4.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell4.ShowIndicator = False
        Me.rowHeaderCell4.Size = New System.Drawing.Size(95, 105)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle6.Border = Border5
        Me.rowHeaderCell4.Style = CellStyle6
        Me.rowHeaderCell4.TabIndex = 3
        Me.rowHeaderCell4.Value = "Relations"
        '
        'rowHeaderCell5
        '
        Me.rowHeaderCell5.Location = New System.Drawing.Point(33, 235)
        Me.rowHeaderCell5.Name = "rowHeaderCell5"
        Me.rowHeaderCell5.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell5.ShowIndicator = False
        Me.rowHeaderCell5.Size = New System.Drawing.Size(95, 84)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle7.Border = Border6
        Me.rowHeaderCell5.Style = CellStyle7
        Me.rowHeaderCell5.TabIndex = 4
        Me.rowHeaderCell5.Value = "Personal details"
        '
        'headerCell1
        '
        Me.headerCell1.Location = New System.Drawing.Point(128, 77)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell1.Size = New System.Drawing.Size(105, 32)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle8.Border = Border7
        CellStyle8.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle8.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell1.Style = CellStyle8
        Me.headerCell1.TabIndex = 5
        Me.headerCell1.Value = "UserName"
        '
        'headerCell3
        '
        Me.headerCell3.Location = New System.Drawing.Point(233, 77)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell3.Size = New System.Drawing.Size(104, 32)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle9.Border = Border8
        CellStyle9.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle9.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell3.Style = CellStyle9
        Me.headerCell3.TabIndex = 8
        Me.headerCell3.Value = "Birthday"
        '
        'labelCell1
        '
        Me.labelCell1.Location = New System.Drawing.Point(128, 130)
        Me.labelCell1.Name = "labelCell1"
        Me.labelCell1.ReadOnly = False
        Me.labelCell1.Size = New System.Drawing.Size(10, 21)
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer)))
        CellStyle10.Border = Border9
        CellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer))
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell1.Style = CellStyle10
        Me.labelCell1.TabIndex = 9
        Me.labelCell1.Value = "1"
        '
        'labelCell4
        '
        Me.labelCell4.Location = New System.Drawing.Point(128, 151)
        Me.labelCell4.Name = "labelCell4"
        Me.labelCell4.ReadOnly = False
        Me.labelCell4.Size = New System.Drawing.Size(10, 21)
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer)))
        CellStyle11.Border = Border10
        CellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer))
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell4.Style = CellStyle11
        Me.labelCell4.TabIndex = 15
        Me.labelCell4.Value = "2"
        '
        'dateTimePickerCell1
        '
        Me.dateTimePickerCell1.Location = New System.Drawing.Point(233, 109)
        Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
        Me.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell1.Size = New System.Drawing.Size(104, 21)
        Me.dateTimePickerCell1.TabIndex = 17
        '
        'dateTimePickerCell2
        '
        Me.dateTimePickerCell2.Location = New System.Drawing.Point(233, 130)
        Me.dateTimePickerCell2.Name = "dateTimePickerCell2"
        Me.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell2.Size = New System.Drawing.Size(104, 21)
        Me.dateTimePickerCell2.TabIndex = 19
        '
        'labelCell5
        '
        Me.labelCell5.Location = New System.Drawing.Point(128, 172)
        Me.labelCell5.Name = "labelCell5"
        Me.labelCell5.ReadOnly = False
        Me.labelCell5.Size = New System.Drawing.Size(10, 21)
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer)))
        CellStyle12.Border = Border11
        CellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell5.Style = CellStyle12
        Me.labelCell5.TabIndex = 20
        Me.labelCell5.Value = "3"
        '
        'labelCell6
        '
        Me.labelCell6.Location = New System.Drawing.Point(128, 193)
        Me.labelCell6.Name = "labelCell6"
        Me.labelCell6.ReadOnly = False
        Me.labelCell6.Size = New System.Drawing.Size(10, 21)
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer)))
        CellStyle13.Border = Border12
        CellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer))
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell6.Style = CellStyle13
        Me.labelCell6.TabIndex = 21
        Me.labelCell6.Value = "4"
        '
        'labelCell7
        '
        Me.labelCell7.Location = New System.Drawing.Point(128, 214)
        Me.labelCell7.Name = "labelCell7"
        Me.labelCell7.ReadOnly = False
        Me.labelCell7.Size = New System.Drawing.Size(10, 21)
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer)))
        CellStyle14.Border = Border13
        CellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(93, Byte), Integer))
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.labelCell7.Style = CellStyle14
        Me.labelCell7.TabIndex = 22
        Me.labelCell7.Value = "5"
        '
        'headerCell5
        '
        Me.headerCell5.Location = New System.Drawing.Point(337, 77)
        Me.headerCell5.Name = "headerCell5"
        Me.headerCell5.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell5.Size = New System.Drawing.Size(189, 32)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle15.Border = Border14
        CellStyle15.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle15.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell5.Style = CellStyle15
        Me.headerCell5.TabIndex = 25
        Me.headerCell5.Value = "Relationship"
        '
        'headerCell6
        '
        Me.headerCell6.Location = New System.Drawing.Point(526, 77)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell6.Size = New System.Drawing.Size(73, 32)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle16.Border = Border15
        CellStyle16.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle16.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell6.Style = CellStyle16
        Me.headerCell6.TabIndex = 26
        Me.headerCell6.Value = "Gender"
        '
        'dateTimePickerCell3
        '
        Me.dateTimePickerCell3.Location = New System.Drawing.Point(233, 151)
        Me.dateTimePickerCell3.Name = "dateTimePickerCell3"
        Me.dateTimePickerCell3.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell3.Size = New System.Drawing.Size(104, 21)
        Me.dateTimePickerCell3.TabIndex = 28
        '
        'dateTimePickerCell4
        '
        Me.dateTimePickerCell4.Location = New System.Drawing.Point(233, 172)
        Me.dateTimePickerCell4.Name = "dateTimePickerCell4"
        Me.dateTimePickerCell4.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell4.Size = New System.Drawing.Size(104, 21)
        Me.dateTimePickerCell4.TabIndex = 30
        '
        'dateTimePickerCell5
        '
        Me.dateTimePickerCell5.Location = New System.Drawing.Point(233, 193)
        Me.dateTimePickerCell5.Name = "dateTimePickerCell5"
        Me.dateTimePickerCell5.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell5.Size = New System.Drawing.Size(104, 21)
        Me.dateTimePickerCell5.TabIndex = 32
        '
        'dateTimePickerCell6
        '
        Me.dateTimePickerCell6.Location = New System.Drawing.Point(233, 214)
        Me.dateTimePickerCell6.Name = "dateTimePickerCell6"
        Me.dateTimePickerCell6.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell6.Size = New System.Drawing.Size(104, 21)
        Me.dateTimePickerCell6.TabIndex = 34
        '
        'textBoxCell18
        '
        Me.textBoxCell18.Location = New System.Drawing.Point(337, 109)
        Me.textBoxCell18.Name = "textBoxCell18"
        Me.textBoxCell18.Size = New System.Drawing.Size(189, 21)
        Me.textBoxCell18.TabIndex = 35
        '
        'textBoxCell19
        '
        Me.textBoxCell19.Location = New System.Drawing.Point(526, 109)
        Me.textBoxCell19.Name = "textBoxCell19"
        Me.textBoxCell19.Size = New System.Drawing.Size(73, 21)
        Me.textBoxCell19.TabIndex = 36
        '
        'headerCell7
        '
        Me.headerCell7.Location = New System.Drawing.Point(599, 77)
        Me.headerCell7.Name = "headerCell7"
        Me.headerCell7.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell7.Size = New System.Drawing.Size(68, 32)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle17.Border = Border16
        CellStyle17.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle17.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell7.Style = CellStyle17
        Me.headerCell7.TabIndex = 37
        Me.headerCell7.Value = "Career"
        '
        'textBoxCell20
        '
        Me.textBoxCell20.Location = New System.Drawing.Point(599, 109)
        Me.textBoxCell20.Name = "textBoxCell20"
        Me.textBoxCell20.Size = New System.Drawing.Size(68, 21)
        Me.textBoxCell20.TabIndex = 38
        '
        'headerCell8
        '
        Me.headerCell8.Location = New System.Drawing.Point(667, 77)
        Me.headerCell8.Name = "headerCell8"
        Me.headerCell8.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell8.Size = New System.Drawing.Size(130, 32)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle18.Border = Border17
        CellStyle18.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle18.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell8.Style = CellStyle18
        Me.headerCell8.TabIndex = 39
        Me.headerCell8.Value = "Address"
        '
        'textBoxCell21
        '
        Me.textBoxCell21.Location = New System.Drawing.Point(667, 109)
        Me.textBoxCell21.Name = "textBoxCell21"
        Me.textBoxCell21.Size = New System.Drawing.Size(130, 21)
        Me.textBoxCell21.TabIndex = 40
        '
        'rowHeaderCell6
        '
        Me.rowHeaderCell6.Location = New System.Drawing.Point(9, 328)
        Me.rowHeaderCell6.Name = "rowHeaderCell6"
        Me.rowHeaderCell6.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell6.ShowIndicator = False
        Me.rowHeaderCell6.Size = New System.Drawing.Size(119, 74)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder2.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder2.TopLeftCornerRadius = 0.2!
        CellStyle19.Border = RoundedBorder2
        CellStyle19.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle19.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle19.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.rowHeaderCell6.Style = CellStyle19
        Me.rowHeaderCell6.TabIndex = 41
        Me.rowHeaderCell6.Value = "Company info"
        '
        'radioGroupCell1
        '
        Me.radioGroupCell1.ColumnCount = 3
        Me.radioGroupCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGroupCell1.FlowDirection = System.Windows.Forms.Orientation.Horizontal
        Me.radioGroupCell1.HorizontalSpace = 10
        Me.radioGroupCell1.Items.Add("Parent")
        Me.radioGroupCell1.Items.Add("Children")
        Me.radioGroupCell1.Items.Add("Others")
        Me.radioGroupCell1.Location = New System.Drawing.Point(337, 130)
        Me.radioGroupCell1.Name = "radioGroupCell1"
        Me.radioGroupCell1.Size = New System.Drawing.Size(189, 21)
        Me.radioGroupCell1.Style = CellStyle20
        Me.radioGroupCell1.TabIndex = 42
        '
        'headerCell9
        '
        Me.headerCell9.Location = New System.Drawing.Point(233, 328)
        Me.headerCell9.Name = "headerCell9"
        Me.headerCell9.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell9.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell9.Size = New System.Drawing.Size(109, 32)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle21.Border = Border18
        CellStyle21.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle21.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell9.Style = CellStyle21
        Me.headerCell9.TabIndex = 47
        Me.headerCell9.Value = "Artificial person"
        '
        'headerCell10
        '
        Me.headerCell10.Location = New System.Drawing.Point(128, 328)
        Me.headerCell10.Name = "headerCell10"
        Me.headerCell10.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell10.Size = New System.Drawing.Size(105, 32)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle22.Border = Border19
        CellStyle22.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle22.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell10.Style = CellStyle22
        Me.headerCell10.TabIndex = 48
        Me.headerCell10.Value = "Name"
        '
        'headerCell13
        '
        Me.headerCell13.Location = New System.Drawing.Point(797, 77)
        Me.headerCell13.Name = "headerCell13"
        Me.headerCell13.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell13.Size = New System.Drawing.Size(84, 32)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle23.Border = Border20
        CellStyle23.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle23.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell13.Style = CellStyle23
        Me.headerCell13.TabIndex = 51
        Me.headerCell13.Value = "PhoneNo"
        '
        'textBoxCell22
        '
        Me.textBoxCell22.Location = New System.Drawing.Point(797, 109)
        Me.textBoxCell22.Name = "textBoxCell22"
        Me.textBoxCell22.Size = New System.Drawing.Size(84, 21)
        Me.textBoxCell22.TabIndex = 52
        '
        'headerCell14
        '
        Me.headerCell14.Location = New System.Drawing.Point(881, 77)
        Me.headerCell14.Name = "headerCell14"
        Me.headerCell14.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell14.Size = New System.Drawing.Size(127, 32)
        CellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder3.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder3.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder3.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder3.TopRightCornerRadius = 0.5!
        CellStyle24.Border = RoundedBorder3
        CellStyle24.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle24.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell14.Style = CellStyle24
        Me.headerCell14.TabIndex = 53
        Me.headerCell14.Value = "Others"
        '
        'textBoxCell23
        '
        Me.textBoxCell23.Location = New System.Drawing.Point(881, 109)
        Me.textBoxCell23.Name = "textBoxCell23"
        Me.textBoxCell23.Size = New System.Drawing.Size(127, 21)
        Me.textBoxCell23.TabIndex = 54
        '
        'textBoxCell24
        '
        Me.textBoxCell24.Location = New System.Drawing.Point(526, 130)
        Me.textBoxCell24.Name = "textBoxCell24"
        Me.textBoxCell24.Size = New System.Drawing.Size(73, 21)
        Me.textBoxCell24.TabIndex = 55
        '
        'textBoxCell25
        '
        Me.textBoxCell25.Location = New System.Drawing.Point(599, 130)
        Me.textBoxCell25.Name = "textBoxCell25"
        Me.textBoxCell25.Size = New System.Drawing.Size(68, 21)
        Me.textBoxCell25.TabIndex = 56
        '
        'textBoxCell26
        '
        Me.textBoxCell26.Location = New System.Drawing.Point(667, 130)
        Me.textBoxCell26.Name = "textBoxCell26"
        Me.textBoxCell26.Size = New System.Drawing.Size(130, 21)
        Me.textBoxCell26.TabIndex = 57
        '
        'textBoxCell27
        '
        Me.textBoxCell27.Location = New System.Drawing.Point(797, 130)
        Me.textBoxCell27.Name = "textBoxCell27"
        Me.textBoxCell27.Size = New System.Drawing.Size(84, 21)
        Me.textBoxCell27.TabIndex = 58
        '
        'textBoxCell28
        '
        Me.textBoxCell28.Location = New System.Drawing.Point(881, 130)
        Me.textBoxCell28.Name = "textBoxCell28"
        Me.textBoxCell28.Size = New System.Drawing.Size(127, 21)
        Me.textBoxCell28.TabIndex = 59
        '
        'textBoxCell29
        '
        Me.textBoxCell29.Location = New System.Drawing.Point(526, 151)
        Me.textBoxCell29.Name = "textBoxCell29"
        Me.textBoxCell29.Size = New System.Drawing.Size(73, 21)
        Me.textBoxCell29.TabIndex = 60
        '
        'textBoxCell30
        '
        Me.textBoxCell30.Location = New System.Drawing.Point(599, 151)
        Me.textBoxCell30.Name = "textBoxCell30"
        Me.textBoxCell30.Size = New System.Drawing.Size(68, 21)
        Me.textBoxCell30.TabIndex = 61
        '
        'textBoxCell31
        '
        Me.textBoxCell31.Location = New System.Drawing.Point(667, 151)
        Me.textBoxCell31.Name = "textBoxCell31"
        Me.textBoxCell31.Size = New System.Drawing.Size(130, 21)
        Me.textBoxCell31.TabIndex = 62
        '
        'textBoxCell32
        '
        Me.textBoxCell32.Location = New System.Drawing.Point(797, 151)
        Me.textBoxCell32.Name = "textBoxCell32"
        Me.textBoxCell32.Size = New System.Drawing.Size(84, 21)
        Me.textBoxCell32.TabIndex = 63
        '
        'textBoxCell33
        '
        Me.textBoxCell33.Location = New System.Drawing.Point(881, 151)
        Me.textBoxCell33.Name = "textBoxCell33"
        Me.textBoxCell33.Size = New System.Drawing.Size(127, 21)
        Me.textBoxCell33.TabIndex = 64
        '
        'textBoxCell34
        '
        Me.textBoxCell34.Location = New System.Drawing.Point(526, 172)
        Me.textBoxCell34.Name = "textBoxCell34"
        Me.textBoxCell34.Size = New System.Drawing.Size(73, 21)
        Me.textBoxCell34.TabIndex = 65
        '
        'textBoxCell35
        '
        Me.textBoxCell35.Location = New System.Drawing.Point(599, 172)
        Me.textBoxCell35.Name = "textBoxCell35"
        Me.textBoxCell35.Size = New System.Drawing.Size(68, 21)
        Me.textBoxCell35.TabIndex = 66
        '
        'textBoxCell36
        '
        Me.textBoxCell36.Location = New System.Drawing.Point(667, 172)
        Me.textBoxCell36.Name = "textBoxCell36"
        Me.textBoxCell36.Size = New System.Drawing.Size(130, 21)
        Me.textBoxCell36.TabIndex = 67
        '
        'textBoxCell37
        '
        Me.textBoxCell37.Location = New System.Drawing.Point(797, 172)
        Me.textBoxCell37.Name = "textBoxCell37"
        Me.textBoxCell37.Size = New System.Drawing.Size(84, 21)
        Me.textBoxCell37.TabIndex = 68
        '
        'textBoxCell38
        '
        Me.textBoxCell38.Location = New System.Drawing.Point(881, 172)
        Me.textBoxCell38.Name = "textBoxCell38"
        Me.textBoxCell38.Size = New System.Drawing.Size(127, 21)
        Me.textBoxCell38.TabIndex = 69
        '
        'textBoxCell39
        '
        Me.textBoxCell39.Location = New System.Drawing.Point(526, 193)
        Me.textBoxCell39.Name = "textBoxCell39"
        Me.textBoxCell39.Size = New System.Drawing.Size(73, 21)
        Me.textBoxCell39.TabIndex = 70
        '
        'textBoxCell40
        '
        Me.textBoxCell40.Location = New System.Drawing.Point(599, 193)
        Me.textBoxCell40.Name = "textBoxCell40"
        Me.textBoxCell40.Size = New System.Drawing.Size(68, 21)
        Me.textBoxCell40.TabIndex = 71
        '
        'textBoxCell41
        '
        Me.textBoxCell41.Location = New System.Drawing.Point(667, 193)
        Me.textBoxCell41.Name = "textBoxCell41"
        Me.textBoxCell41.Size = New System.Drawing.Size(130, 21)
        Me.textBoxCell41.TabIndex = 72
        '
        'textBoxCell42
        '
        Me.textBoxCell42.Location = New System.Drawing.Point(797, 193)
        Me.textBoxCell42.Name = "textBoxCell42"
        Me.textBoxCell42.Size = New System.Drawing.Size(84, 21)
        Me.textBoxCell42.TabIndex = 73
        '
        'textBoxCell43
        '
        Me.textBoxCell43.Location = New System.Drawing.Point(881, 193)
        Me.textBoxCell43.Name = "textBoxCell43"
        Me.textBoxCell43.Size = New System.Drawing.Size(127, 21)
        Me.textBoxCell43.TabIndex = 74
        '
        'textBoxCell44
        '
        Me.textBoxCell44.Location = New System.Drawing.Point(128, 360)
        Me.textBoxCell44.Name = "textBoxCell44"
        Me.textBoxCell44.Size = New System.Drawing.Size(105, 21)
        Me.textBoxCell44.TabIndex = 76
        '
        'dateTimePickerCell7
        '
        Me.dateTimePickerCell7.Location = New System.Drawing.Point(233, 360)
        Me.dateTimePickerCell7.Name = "dateTimePickerCell7"
        Me.dateTimePickerCell7.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell7.Size = New System.Drawing.Size(109, 21)
        Me.dateTimePickerCell7.TabIndex = 78
        '
        'textBoxCell46
        '
        Me.textBoxCell46.Location = New System.Drawing.Point(128, 381)
        Me.textBoxCell46.Name = "textBoxCell46"
        Me.textBoxCell46.Size = New System.Drawing.Size(105, 21)
        Me.textBoxCell46.TabIndex = 79
        '
        'dateTimePickerCell8
        '
        Me.dateTimePickerCell8.Location = New System.Drawing.Point(233, 381)
        Me.dateTimePickerCell8.Name = "dateTimePickerCell8"
        Me.dateTimePickerCell8.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell8.Size = New System.Drawing.Size(109, 21)
        Me.dateTimePickerCell8.TabIndex = 81
        '
        'headerCell16
        '
        Me.headerCell16.Location = New System.Drawing.Point(342, 328)
        Me.headerCell16.Name = "headerCell16"
        Me.headerCell16.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell16.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell16.Size = New System.Drawing.Size(70, 32)
        CellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle25.Border = Border21
        CellStyle25.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle25.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell16.Style = CellStyle25
        Me.headerCell16.TabIndex = 82
        Me.headerCell16.Value = "Kind"
        '
        'textBoxCell48
        '
        Me.textBoxCell48.Location = New System.Drawing.Point(342, 360)
        Me.textBoxCell48.Name = "textBoxCell48"
        Me.textBoxCell48.Size = New System.Drawing.Size(70, 21)
        Me.textBoxCell48.TabIndex = 83
        '
        'textBoxCell49
        '
        Me.textBoxCell49.Location = New System.Drawing.Point(342, 381)
        Me.textBoxCell49.Name = "textBoxCell49"
        Me.textBoxCell49.Size = New System.Drawing.Size(70, 21)
        Me.textBoxCell49.TabIndex = 84
        '
        'rowHeaderCell7
        '
        Me.rowHeaderCell7.Location = New System.Drawing.Point(9, 402)
        Me.rowHeaderCell7.Name = "rowHeaderCell7"
        Me.rowHeaderCell7.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell7.ShowIndicator = False
        Me.rowHeaderCell7.Size = New System.Drawing.Size(119, 74)
        CellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder4.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder4.BottomLeftCornerRadius = 0.2!
        RoundedBorder4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle26.Border = RoundedBorder4
        CellStyle26.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle26.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle26.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.rowHeaderCell7.Style = CellStyle26
        Me.rowHeaderCell7.TabIndex = 85
        Me.rowHeaderCell7.Value = "Career training Info"
        '
        'headerCell17
        '
        Me.headerCell17.Location = New System.Drawing.Point(233, 402)
        Me.headerCell17.Name = "headerCell17"
        Me.headerCell17.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell17.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell17.Size = New System.Drawing.Size(109, 32)
        CellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle27.Border = Border22
        CellStyle27.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle27.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell17.Style = CellStyle27
        Me.headerCell17.TabIndex = 86
        Me.headerCell17.Value = "Training date"
        '
        'headerCell18
        '
        Me.headerCell18.Location = New System.Drawing.Point(128, 402)
        Me.headerCell18.Name = "headerCell18"
        Me.headerCell18.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell18.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell18.Size = New System.Drawing.Size(105, 32)
        CellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border23.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle28.Border = Border23
        CellStyle28.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle28.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell18.Style = CellStyle28
        Me.headerCell18.TabIndex = 87
        Me.headerCell18.Value = "Training institution"
        '
        'textBoxCell50
        '
        Me.textBoxCell50.Location = New System.Drawing.Point(128, 434)
        Me.textBoxCell50.Name = "textBoxCell50"
        Me.textBoxCell50.Size = New System.Drawing.Size(105, 21)
        Me.textBoxCell50.TabIndex = 89
        '
        'dateTimePickerCell9
        '
        Me.dateTimePickerCell9.Location = New System.Drawing.Point(233, 434)
        Me.dateTimePickerCell9.Name = "dateTimePickerCell9"
        Me.dateTimePickerCell9.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell9.Size = New System.Drawing.Size(109, 21)
        Me.dateTimePickerCell9.TabIndex = 91
        '
        'textBoxCell52
        '
        Me.textBoxCell52.Location = New System.Drawing.Point(128, 455)
        Me.textBoxCell52.Name = "textBoxCell52"
        Me.textBoxCell52.Size = New System.Drawing.Size(105, 21)
        Me.textBoxCell52.TabIndex = 92
        '
        'dateTimePickerCell10
        '
        Me.dateTimePickerCell10.Location = New System.Drawing.Point(233, 455)
        Me.dateTimePickerCell10.Name = "dateTimePickerCell10"
        Me.dateTimePickerCell10.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.VisibleOnFocus
        Me.dateTimePickerCell10.Size = New System.Drawing.Size(109, 21)
        Me.dateTimePickerCell10.TabIndex = 94
        '
        'headerCell20
        '
        Me.headerCell20.Location = New System.Drawing.Point(342, 402)
        Me.headerCell20.Name = "headerCell20"
        Me.headerCell20.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell20.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell20.Size = New System.Drawing.Size(70, 32)
        CellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border24.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle29.Border = Border24
        CellStyle29.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle29.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell20.Style = CellStyle29
        Me.headerCell20.TabIndex = 95
        Me.headerCell20.Value = "Training style"
        '
        'textBoxCell54
        '
        Me.textBoxCell54.Location = New System.Drawing.Point(342, 434)
        Me.textBoxCell54.Name = "textBoxCell54"
        Me.textBoxCell54.Size = New System.Drawing.Size(70, 21)
        Me.textBoxCell54.TabIndex = 96
        '
        'textBoxCell55
        '
        Me.textBoxCell55.Location = New System.Drawing.Point(342, 455)
        Me.textBoxCell55.Name = "textBoxCell55"
        Me.textBoxCell55.Size = New System.Drawing.Size(70, 21)
        Me.textBoxCell55.TabIndex = 97
        '
        'textBoxCell57
        '
        Me.textBoxCell57.Location = New System.Drawing.Point(128, 235)
        Me.textBoxCell57.Name = "textBoxCell57"
        Me.textBoxCell57.Size = New System.Drawing.Size(880, 84)
        RoundedBorder5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder5.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder5.BottomRightCornerRadius = 0.3!
        RoundedBorder5.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder5.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle30.Border = RoundedBorder5
        Me.textBoxCell57.Style = CellStyle30
        Me.textBoxCell57.TabIndex = 99
        '
        'textBoxCell58
        '
        Me.textBoxCell58.Location = New System.Drawing.Point(526, 214)
        Me.textBoxCell58.Name = "textBoxCell58"
        Me.textBoxCell58.Size = New System.Drawing.Size(73, 21)
        Me.textBoxCell58.TabIndex = 100
        '
        'textBoxCell60
        '
        Me.textBoxCell60.Location = New System.Drawing.Point(599, 214)
        Me.textBoxCell60.Name = "textBoxCell60"
        Me.textBoxCell60.Size = New System.Drawing.Size(68, 21)
        Me.textBoxCell60.TabIndex = 102
        '
        'textBoxCell59
        '
        Me.textBoxCell59.Location = New System.Drawing.Point(667, 214)
        Me.textBoxCell59.Name = "textBoxCell59"
        Me.textBoxCell59.Size = New System.Drawing.Size(130, 21)
        Me.textBoxCell59.TabIndex = 103
        '
        'textBoxCell61
        '
        Me.textBoxCell61.Location = New System.Drawing.Point(797, 214)
        Me.textBoxCell61.Name = "textBoxCell61"
        Me.textBoxCell61.Size = New System.Drawing.Size(84, 21)
        Me.textBoxCell61.TabIndex = 104
        '
        'textBoxCell62
        '
        Me.textBoxCell62.Location = New System.Drawing.Point(881, 214)
        Me.textBoxCell62.Name = "textBoxCell62"
        Me.textBoxCell62.Size = New System.Drawing.Size(127, 21)
        Me.textBoxCell62.TabIndex = 105
        '
        'rowHeaderCell8
        '
        Me.rowHeaderCell8.Location = New System.Drawing.Point(9, 9)
        Me.rowHeaderCell8.Name = "rowHeaderCell8"
        Me.rowHeaderCell8.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.rowHeaderCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.rowHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.ColumnHeader
        Me.rowHeaderCell8.ShowIndicator = False
        Me.rowHeaderCell8.Size = New System.Drawing.Size(85, 30)
        CellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder6.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder6.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder6.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder6.TopLeftCornerRadius = 0.4!
        CellStyle31.Border = RoundedBorder6
        CellStyle31.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle31.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle31.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.rowHeaderCell8.Style = CellStyle31
        Me.rowHeaderCell8.TabIndex = 107
        Me.rowHeaderCell8.Value = "Photo"
        '
        'headerCell21
        '
        Me.headerCell21.Location = New System.Drawing.Point(94, 9)
        Me.headerCell21.Name = "headerCell21"
        Me.headerCell21.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell21.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell21.Size = New System.Drawing.Size(120, 30)
        CellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border25.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle32.Border = Border25
        CellStyle32.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle32.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell21.Style = CellStyle32
        Me.headerCell21.TabIndex = 108
        Me.headerCell21.Value = "UserName"
        '
        'textBoxCell66
        '
        Me.textBoxCell66.Location = New System.Drawing.Point(9, 39)
        Me.textBoxCell66.Name = "textBoxCell66"
        Me.textBoxCell66.Size = New System.Drawing.Size(85, 30)
        RoundedBorder7.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.LightGray)
        RoundedBorder7.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.LightGray)
        RoundedBorder7.BottomLeftCornerRadius = 0.4!
        RoundedBorder7.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.LightGray)
        RoundedBorder7.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.LightGray)
        RoundedBorder7.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.LightGray)
        CellStyle33.Border = RoundedBorder7
        Me.textBoxCell66.Style = CellStyle33
        Me.textBoxCell66.TabIndex = 111
        '
        'headerCell22
        '
        Me.headerCell22.Location = New System.Drawing.Point(94, 39)
        Me.headerCell22.Name = "headerCell22"
        Me.headerCell22.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell22.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell22.Size = New System.Drawing.Size(120, 30)
        CellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border26.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle34.Border = Border26
        CellStyle34.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle34.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell22.Style = CellStyle34
        Me.headerCell22.TabIndex = 112
        Me.headerCell22.Value = "Address"
        '
        'headerCell23
        '
        Me.headerCell23.Location = New System.Drawing.Point(412, 328)
        Me.headerCell23.Name = "headerCell23"
        Me.headerCell23.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell23.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell23.Size = New System.Drawing.Size(160, 32)
        CellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border27.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle35.Border = Border27
        CellStyle35.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle35.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell23.Style = CellStyle35
        Me.headerCell23.TabIndex = 113
        Me.headerCell23.Value = "CompanyAddress"
        '
        'headerCell24
        '
        Me.headerCell24.Location = New System.Drawing.Point(572, 328)
        Me.headerCell24.Name = "headerCell24"
        Me.headerCell24.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell24.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Vertical
        Me.headerCell24.Size = New System.Drawing.Size(96, 32)
        CellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border28.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle36.Border = Border28
        CellStyle36.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle36.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell24.Style = CellStyle36
        Me.headerCell24.TabIndex = 114
        Me.headerCell24.Value = "Category"
        '
        'headerCell25
        '
        Me.headerCell25.Location = New System.Drawing.Point(668, 328)
        Me.headerCell25.Name = "headerCell25"
        Me.headerCell25.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell25.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell25.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Row
        Me.headerCell25.Size = New System.Drawing.Size(340, 24)
        CellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder8.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder8.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder8.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder8.TopRightCornerRadius = 0.5!
        CellStyle37.Border = RoundedBorder8
        CellStyle37.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle37.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter
        CellStyle37.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell25.Style = CellStyle37
        Me.headerCell25.TabIndex = 115
        Me.headerCell25.Value = "Contacts"
        '
        'headerCell26
        '
        Me.headerCell26.Location = New System.Drawing.Point(414, 9)
        Me.headerCell26.Name = "headerCell26"
        Me.headerCell26.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell26.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell26.Size = New System.Drawing.Size(88, 30)
        CellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border29.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle38.Border = Border29
        CellStyle38.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle38.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell26.Style = CellStyle38
        Me.headerCell26.TabIndex = 116
        Me.headerCell26.Value = "Initials"
        '
        'headerCell27
        '
        Me.headerCell27.Location = New System.Drawing.Point(414, 39)
        Me.headerCell27.Name = "headerCell27"
        Me.headerCell27.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell27.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell27.Size = New System.Drawing.Size(88, 30)
        CellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border30.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle39.Border = Border30
        CellStyle39.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle39.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell27.Style = CellStyle39
        Me.headerCell27.TabIndex = 117
        Me.headerCell27.Value = "Origo"
        '
        'headerCell28
        '
        Me.headerCell28.Location = New System.Drawing.Point(668, 344)
        Me.headerCell28.Name = "headerCell28"
        Me.headerCell28.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell28.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell28.Size = New System.Drawing.Size(83, 16)
        CellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border31.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle40.Border = Border31
        CellStyle40.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle40.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell28.Style = CellStyle40
        Me.headerCell28.TabIndex = 118
        Me.headerCell28.Value = "Phone"
        '
        'headerCell29
        '
        Me.headerCell29.Location = New System.Drawing.Point(751, 344)
        Me.headerCell29.Name = "headerCell29"
        Me.headerCell29.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell29.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell29.Size = New System.Drawing.Size(97, 16)
        CellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border32.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle41.Border = Border32
        CellStyle41.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle41.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell29.Style = CellStyle41
        Me.headerCell29.TabIndex = 119
        Me.headerCell29.Value = "FaxNo"
        '
        'headerCell30
        '
        Me.headerCell30.Location = New System.Drawing.Point(848, 344)
        Me.headerCell30.Name = "headerCell30"
        Me.headerCell30.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell30.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell30.Size = New System.Drawing.Size(160, 16)
        CellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border33.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle42.Border = Border33
        CellStyle42.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle42.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell30.Style = CellStyle42
        Me.headerCell30.TabIndex = 120
        Me.headerCell30.Value = "ZipCode"
        '
        'textBoxCell67
        '
        Me.textBoxCell67.Location = New System.Drawing.Point(412, 360)
        Me.textBoxCell67.Name = "textBoxCell67"
        Me.textBoxCell67.Size = New System.Drawing.Size(160, 21)
        Me.textBoxCell67.TabIndex = 121
        '
        'textBoxCell68
        '
        Me.textBoxCell68.Location = New System.Drawing.Point(412, 381)
        Me.textBoxCell68.Name = "textBoxCell68"
        Me.textBoxCell68.Size = New System.Drawing.Size(160, 21)
        Me.textBoxCell68.TabIndex = 122
        '
        'textBoxCell69
        '
        Me.textBoxCell69.Location = New System.Drawing.Point(572, 360)
        Me.textBoxCell69.Name = "textBoxCell69"
        Me.textBoxCell69.Size = New System.Drawing.Size(96, 21)
        Me.textBoxCell69.TabIndex = 123
        '
        'textBoxCell70
        '
        Me.textBoxCell70.Location = New System.Drawing.Point(572, 381)
        Me.textBoxCell70.Name = "textBoxCell70"
        Me.textBoxCell70.Size = New System.Drawing.Size(96, 21)
        Me.textBoxCell70.TabIndex = 124
        '
        'textBoxCell71
        '
        Me.textBoxCell71.Location = New System.Drawing.Point(668, 360)
        Me.textBoxCell71.Name = "textBoxCell71"
        Me.textBoxCell71.Size = New System.Drawing.Size(83, 21)
        Me.textBoxCell71.TabIndex = 125
        '
        'textBoxCell72
        '
        Me.textBoxCell72.Location = New System.Drawing.Point(668, 381)
        Me.textBoxCell72.Name = "textBoxCell72"
        Me.textBoxCell72.Size = New System.Drawing.Size(83, 21)
        Me.textBoxCell72.TabIndex = 126
        '
        'textBoxCell73
        '
        Me.textBoxCell73.Location = New System.Drawing.Point(751, 360)
        Me.textBoxCell73.Name = "textBoxCell73"
        Me.textBoxCell73.Size = New System.Drawing.Size(97, 21)
        Me.textBoxCell73.TabIndex = 127
        '
        'textBoxCell74
        '
        Me.textBoxCell74.Location = New System.Drawing.Point(751, 381)
        Me.textBoxCell74.Name = "textBoxCell74"
        Me.textBoxCell74.Size = New System.Drawing.Size(97, 21)
        Me.textBoxCell74.TabIndex = 128
        '
        'textBoxCell75
        '
        Me.textBoxCell75.Location = New System.Drawing.Point(848, 360)
        Me.textBoxCell75.Name = "textBoxCell75"
        Me.textBoxCell75.Size = New System.Drawing.Size(160, 21)
        Me.textBoxCell75.TabIndex = 129
        '
        'textBoxCell76
        '
        Me.textBoxCell76.Location = New System.Drawing.Point(848, 381)
        Me.textBoxCell76.Name = "textBoxCell76"
        Me.textBoxCell76.Size = New System.Drawing.Size(160, 21)
        Me.textBoxCell76.TabIndex = 130
        '
        'headerCell31
        '
        Me.headerCell31.Location = New System.Drawing.Point(412, 402)
        Me.headerCell31.Name = "headerCell31"
        Me.headerCell31.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell31.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell31.Size = New System.Drawing.Size(596, 16)
        CellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border34.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle43.Border = Border34
        CellStyle43.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle43.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell31.Style = CellStyle43
        Me.headerCell31.TabIndex = 131
        Me.headerCell31.Value = "Certification"
        '
        'headerCell32
        '
        Me.headerCell32.Location = New System.Drawing.Point(412, 418)
        Me.headerCell32.Name = "headerCell32"
        Me.headerCell32.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell32.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell32.Size = New System.Drawing.Size(235, 16)
        CellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border35.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle44.Border = Border35
        CellStyle44.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle44.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell32.Style = CellStyle44
        Me.headerCell32.TabIndex = 132
        Me.headerCell32.Value = "Certification authority"
        '
        'headerCell33
        '
        Me.headerCell33.Location = New System.Drawing.Point(647, 418)
        Me.headerCell33.Name = "headerCell33"
        Me.headerCell33.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell33.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell33.Size = New System.Drawing.Size(361, 16)
        CellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border36.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle45.Border = Border36
        CellStyle45.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle45.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell33.Style = CellStyle45
        Me.headerCell33.TabIndex = 133
        Me.headerCell33.Value = "Certification ID"
        '
        'textBoxCell77
        '
        Me.textBoxCell77.Location = New System.Drawing.Point(412, 434)
        Me.textBoxCell77.Name = "textBoxCell77"
        Me.textBoxCell77.Size = New System.Drawing.Size(235, 21)
        Me.textBoxCell77.TabIndex = 134
        '
        'textBoxCell78
        '
        Me.textBoxCell78.Location = New System.Drawing.Point(412, 455)
        Me.textBoxCell78.Name = "textBoxCell78"
        Me.textBoxCell78.Size = New System.Drawing.Size(235, 21)
        Me.textBoxCell78.TabIndex = 135
        '
        'textBoxCell79
        '
        Me.textBoxCell79.Location = New System.Drawing.Point(647, 455)
        Me.textBoxCell79.Name = "textBoxCell79"
        Me.textBoxCell79.Size = New System.Drawing.Size(361, 21)
        RoundedBorder9.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder9.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder9.BottomRightCornerRadius = 0.5!
        RoundedBorder9.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder9.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder9.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle46.Border = RoundedBorder9
        Me.textBoxCell79.Style = CellStyle46
        Me.textBoxCell79.TabIndex = 136
        '
        'textBoxCell80
        '
        Me.textBoxCell80.Location = New System.Drawing.Point(647, 434)
        Me.textBoxCell80.Name = "textBoxCell80"
        Me.textBoxCell80.Size = New System.Drawing.Size(361, 21)
        Me.textBoxCell80.TabIndex = 137
        '
        'textBoxCell81
        '
        Me.textBoxCell81.Location = New System.Drawing.Point(502, 9)
        Me.textBoxCell81.Name = "textBoxCell81"
        Me.textBoxCell81.Size = New System.Drawing.Size(210, 30)
        Me.textBoxCell81.TabIndex = 138
        '
        'textBoxCell82
        '
        Me.textBoxCell82.Location = New System.Drawing.Point(502, 39)
        Me.textBoxCell82.Name = "textBoxCell82"
        Me.textBoxCell82.Size = New System.Drawing.Size(210, 30)
        Me.textBoxCell82.TabIndex = 139
        '
        'headerCell34
        '
        Me.headerCell34.Location = New System.Drawing.Point(712, 9)
        Me.headerCell34.Name = "headerCell34"
        Me.headerCell34.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell34.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell34.Size = New System.Drawing.Size(112, 20)
        CellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border37.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle47.Border = Border37
        CellStyle47.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle47.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell34.Style = CellStyle47
        Me.headerCell34.TabIndex = 140
        Me.headerCell34.Value = "Birthday"
        '
        'headerCell35
        '
        Me.headerCell35.Location = New System.Drawing.Point(712, 29)
        Me.headerCell35.Name = "headerCell35"
        Me.headerCell35.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell35.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell35.Size = New System.Drawing.Size(112, 20)
        CellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        Border38.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle48.Border = Border38
        CellStyle48.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.MiddleCenter
        CellStyle48.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.headerCell35.Style = CellStyle48
        Me.headerCell35.TabIndex = 141
        Me.headerCell35.Value = "ID"
        '
        'textBoxCell83
        '
        Me.textBoxCell83.Location = New System.Drawing.Point(976, 39)
        Me.textBoxCell83.Name = "textBoxCell83"
        Me.textBoxCell83.Size = New System.Drawing.Size(32, 30)
        RoundedBorder10.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder10.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder10.BottomRightCornerRadius = 0.5!
        RoundedBorder10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder10.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder10.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        CellStyle49.Border = RoundedBorder10
        Me.textBoxCell83.Style = CellStyle49
        Me.textBoxCell83.TabIndex = 143
        '
        'headerCell37
        '
        Me.headerCell37.Location = New System.Drawing.Point(976, 9)
        Me.headerCell37.Name = "headerCell37"
        Me.headerCell37.Office2007Style = GrapeCity.Win.MultiRow.Office2007Style.Silver
        Me.headerCell37.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.headerCell37.Size = New System.Drawing.Size(32, 30)
        CellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(195, Byte), Integer))
        RoundedBorder11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder11.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder11.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder11.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Single], System.Drawing.Color.Silver)
        RoundedBorder11.TopRightCornerRadius = 0.5!
        CellStyle50.Border = RoundedBorder11
        Me.headerCell37.Style = CellStyle50
        Me.headerCell37.TabIndex = 144
        Me.headerCell37.Value = "Consort"
        '
        'textBoxCell84
        '
        Me.textBoxCell84.Location = New System.Drawing.Point(824, 9)
        Me.textBoxCell84.Name = "textBoxCell84"
        Me.textBoxCell84.Size = New System.Drawing.Size(152, 20)
        Me.textBoxCell84.TabIndex = 145
        '
        'textBoxCell85
        '
        Me.textBoxCell85.Location = New System.Drawing.Point(824, 29)
        Me.textBoxCell85.Name = "textBoxCell85"
        Me.textBoxCell85.Size = New System.Drawing.Size(152, 20)
        Me.textBoxCell85.TabIndex = 146
        '
        'textBoxCell86
        '
        Me.textBoxCell86.Location = New System.Drawing.Point(824, 49)
        Me.textBoxCell86.Name = "textBoxCell86"
        Me.textBoxCell86.Size = New System.Drawing.Size(152, 20)
        Me.textBoxCell86.TabIndex = 147
        '
        'textBoxCell3
        '
        Me.textBoxCell3.Location = New System.Drawing.Point(138, 130)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Size = New System.Drawing.Size(95, 21)
        Me.textBoxCell3.TabIndex = 10
        '
        'textBoxCell4
        '
        Me.textBoxCell4.Location = New System.Drawing.Point(138, 151)
        Me.textBoxCell4.Name = "textBoxCell4"
        Me.textBoxCell4.Size = New System.Drawing.Size(95, 21)
        Me.textBoxCell4.TabIndex = 11
        '
        'textBoxCell5
        '
        Me.textBoxCell5.Location = New System.Drawing.Point(138, 172)
        Me.textBoxCell5.Name = "textBoxCell5"
        Me.textBoxCell5.Size = New System.Drawing.Size(95, 21)
        Me.textBoxCell5.TabIndex = 12
        '
        'textBoxCell6
        '
        Me.textBoxCell6.Location = New System.Drawing.Point(138, 193)
        Me.textBoxCell6.Name = "textBoxCell6"
        Me.textBoxCell6.Size = New System.Drawing.Size(95, 21)
        Me.textBoxCell6.TabIndex = 13
        '
        'textBoxCell7
        '
        Me.textBoxCell7.Location = New System.Drawing.Point(138, 214)
        Me.textBoxCell7.Name = "textBoxCell7"
        Me.textBoxCell7.Size = New System.Drawing.Size(95, 21)
        Me.textBoxCell7.TabIndex = 14
        '
        'textBoxCell64
        '
        Me.textBoxCell64.Location = New System.Drawing.Point(214, 9)
        Me.textBoxCell64.Name = "textBoxCell64"
        Me.textBoxCell64.Size = New System.Drawing.Size(200, 30)
        Me.textBoxCell64.TabIndex = 109
        '
        'textBoxCell65
        '
        Me.textBoxCell65.Location = New System.Drawing.Point(214, 39)
        Me.textBoxCell65.Name = "textBoxCell65"
        Me.textBoxCell65.Size = New System.Drawing.Size(200, 30)
        Me.textBoxCell65.TabIndex = 110
        '
        'radioGroupCell2
        '
        Me.radioGroupCell2.ColumnCount = 3
        Me.radioGroupCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGroupCell2.FlowDirection = System.Windows.Forms.Orientation.Horizontal
        Me.radioGroupCell2.HorizontalSpace = 10
        Me.radioGroupCell2.Items.Add("Parent")
        Me.radioGroupCell2.Items.Add("Children")
        Me.radioGroupCell2.Items.Add("Others")
        Me.radioGroupCell2.Location = New System.Drawing.Point(337, 151)
        Me.radioGroupCell2.Name = "radioGroupCell2"
        Me.radioGroupCell2.Size = New System.Drawing.Size(189, 21)
        Me.radioGroupCell2.Style = CellStyle51
        Me.radioGroupCell2.TabIndex = 148
        '
        'radioGroupCell3
        '
        Me.radioGroupCell3.ColumnCount = 3
        Me.radioGroupCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGroupCell3.FlowDirection = System.Windows.Forms.Orientation.Horizontal
        Me.radioGroupCell3.HorizontalSpace = 10
        Me.radioGroupCell3.Items.Add("Parent")
        Me.radioGroupCell3.Items.Add("Children")
        Me.radioGroupCell3.Items.Add("Others")
        Me.radioGroupCell3.Location = New System.Drawing.Point(337, 172)
        Me.radioGroupCell3.Name = "radioGroupCell3"
        Me.radioGroupCell3.Size = New System.Drawing.Size(189, 21)
        Me.radioGroupCell3.Style = CellStyle52
        Me.radioGroupCell3.TabIndex = 149
        '
        'radioGroupCell4
        '
        Me.radioGroupCell4.ColumnCount = 3
        Me.radioGroupCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGroupCell4.FlowDirection = System.Windows.Forms.Orientation.Horizontal
        Me.radioGroupCell4.HorizontalSpace = 10
        Me.radioGroupCell4.Items.Add("Parent")
        Me.radioGroupCell4.Items.Add("Children")
        Me.radioGroupCell4.Items.Add("Others")
        Me.radioGroupCell4.Location = New System.Drawing.Point(337, 193)
        Me.radioGroupCell4.Name = "radioGroupCell4"
        Me.radioGroupCell4.Size = New System.Drawing.Size(189, 21)
        Me.radioGroupCell4.Style = CellStyle53
        Me.radioGroupCell4.TabIndex = 150
        '
        'radioGroupCell5
        '
        Me.radioGroupCell5.ColumnCount = 3
        Me.radioGroupCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGroupCell5.FlowDirection = System.Windows.Forms.Orientation.Horizontal
        Me.radioGroupCell5.HorizontalSpace = 10
        Me.radioGroupCell5.Items.Add("Parent")
        Me.radioGroupCell5.Items.Add("Children")
        Me.radioGroupCell5.Items.Add("Others")
        Me.radioGroupCell5.Location = New System.Drawing.Point(337, 214)
        Me.radioGroupCell5.Name = "radioGroupCell5"
        Me.radioGroupCell5.Size = New System.Drawing.Size(189, 21)
        Me.radioGroupCell5.Style = CellStyle54
        Me.radioGroupCell5.TabIndex = 151
        '
        'DenpyoTemplate
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 1018

    End Sub

End Class
End Namespace
