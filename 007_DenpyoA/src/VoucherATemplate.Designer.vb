<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoucherATemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートのコンポーネント
    Private components As System.ComponentModel.IContainer

    'テンプレート破棄処理
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    'テンプレートの初期化処理
    '以下の手段を用いて定義してください。
    '　・デザイナ上で作成
    '　・コード上で作成
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder1 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder2 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder3 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder4 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder5 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder6 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder7 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder8 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder9 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder10 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder11 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder12 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder13 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder14 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder15 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder16 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder17 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder18 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder19 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics1 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder20 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder21 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics2 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder22 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim MathStatistics3 As GrapeCity.Win.MultiRow.MathStatistics = New GrapeCity.Win.MultiRow.MathStatistics()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim RoundedBorder23 As GrapeCity.Win.MultiRow.RoundedBorder = New GrapeCity.Win.MultiRow.RoundedBorder()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim Expression1 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim Expression2 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression()
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.ColumnHeaderSection2 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.CompanyNameLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.StoreNameLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.CompanyNameTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.StoreNameTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.StoreCodeLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.StoreCodeTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.VoucherTypeLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.VoucherNoLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.VoucherTypeTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.VoucherNoTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.VoucherNoTextBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.DealerCodeLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.DealerCodeTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.DealerLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.DealerTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.DateLabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.DateDateTimePickerCell = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.ColumnHeaderSection3 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.CornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.ProductNameSpecificationColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ProductCodeColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColorColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.SizeColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.NoColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.CaseColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.QuantityColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.EnquiryColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.CategoryColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.CostPriceColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.TotalCostPriceColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.SellingPriceColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.RemarksColumnHeaderCell = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnFooterSection1 = New GrapeCity.Win.MultiRow.ColumnFooterSection()
        Me.TotalHeaderCell = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.TotalQuantitySummaryCell = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.TotalAmountHeaderCell = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.GrandTotalCostPriceSummaryCell = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.TotalSellingPriceSummaryCell = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.ProductNameSpecificationTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.ProductCodeTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.ColorTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.SizeTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.QuantityTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.EnquiryTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.CategoryTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.CostPriceTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TotalCostPriceSummaryCell = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.SellingPriceSummaryCell = New GrapeCity.Win.MultiRow.SummaryCell()
        Me.RemarksTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.NoTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.CaseTextBoxCell = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Row.Cells.Add(Me.RowHeaderCell1)
        Me.Row.Cells.Add(Me.ProductNameSpecificationTextBoxCell)
        Me.Row.Cells.Add(Me.ProductCodeTextBoxCell)
        Me.Row.Cells.Add(Me.ColorTextBoxCell)
        Me.Row.Cells.Add(Me.SizeTextBoxCell)
        Me.Row.Cells.Add(Me.NoTextBoxCell)
        Me.Row.Cells.Add(Me.CaseTextBoxCell)
        Me.Row.Cells.Add(Me.QuantityTextBoxCell)
        Me.Row.Cells.Add(Me.EnquiryTextBoxCell)
        Me.Row.Cells.Add(Me.CategoryTextBoxCell)
        Me.Row.Cells.Add(Me.CostPriceTextBoxCell)
        Me.Row.Cells.Add(Me.TotalCostPriceSummaryCell)
        Me.Row.Cells.Add(Me.SellingPriceSummaryCell)
        Me.Row.Cells.Add(Me.RemarksTextBoxCell)
        Me.Row.Height = 32
        Me.ColumnHeaderSection1.BackColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.ColumnHeaderSection1.Cells.Add(Me.LabelCell1)
        Me.ColumnHeaderSection1.Height = 40
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.LabelCell1.Location = New System.Drawing.Point(21, 4)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.Size = New System.Drawing.Size(290, 29)
        CellStyle1.Border = CType(Border1, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        CellStyle1.TextAdjustment = CType(5, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle1.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.LabelCell1.Style = CellStyle1
        Me.LabelCell1.TabIndex = 0
        Me.LabelCell1.Value = "Purchase Voucher Type A"
        Me.ColumnHeaderSection2.Cells.Add(Me.CompanyNameLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.StoreNameLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.CompanyNameTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.StoreNameTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.StoreCodeLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.StoreCodeTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.VoucherTypeLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.VoucherNoLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.VoucherTypeTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.VoucherNoTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.VoucherNoTextBoxCell2)
        Me.ColumnHeaderSection2.Cells.Add(Me.DealerCodeLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.DealerCodeTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.DealerLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.DealerTextBoxCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.DateLabelCell)
        Me.ColumnHeaderSection2.Cells.Add(Me.DateDateTimePickerCell)
        Me.ColumnHeaderSection2.Height = 64
        Me.ColumnHeaderSection2.Name = "ColumnHeaderSection2"
        Me.ColumnHeaderSection2.ReadOnly = False
        Me.ColumnHeaderSection2.Selectable = True
        Me.CompanyNameLabelCell.Location = New System.Drawing.Point(6, 8)
        Me.CompanyNameLabelCell.Name = "CompanyNameLabelCell"
        Me.CompanyNameLabelCell.Selectable = False
        Me.CompanyNameLabelCell.Size = New System.Drawing.Size(90, 24)
        RoundedBorder1.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder1.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder1.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder1.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder1.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder1.TopLeftCornerRadius = 0.2!
        CellStyle2.Border = CType(RoundedBorder1, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle2.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle2.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.CompanyNameLabelCell.Style = CellStyle2
        Me.CompanyNameLabelCell.TabIndex = 0
        Me.CompanyNameLabelCell.Value = "Company Name"
        Me.StoreNameLabelCell.Location = New System.Drawing.Point(6, 32)
        Me.StoreNameLabelCell.Name = "StoreNameLabelCell"
        Me.StoreNameLabelCell.Selectable = False
        Me.StoreNameLabelCell.Size = New System.Drawing.Size(90, 24)
        RoundedBorder2.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder2.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder2.BottomLeftCornerRadius = 0.2!
        RoundedBorder2.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder2.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder2.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle3.Border = CType(RoundedBorder2, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle3.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle3.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.StoreNameLabelCell.Style = CellStyle3
        Me.StoreNameLabelCell.TabIndex = 1
        Me.StoreNameLabelCell.Value = "Store Name"
        Me.CompanyNameTextBoxCell.Location = New System.Drawing.Point(96, 8)
        Me.CompanyNameTextBoxCell.Name = "CompanyNameTextBoxCell"
        Me.CompanyNameTextBoxCell.Size = New System.Drawing.Size(134, 24)
        CellStyle4.BackColor = System.Drawing.Color.White
        RoundedBorder3.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder3.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder3.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder3.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder3.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder3.TopRightCornerRadius = 0.2!
        CellStyle4.Border = CType(RoundedBorder3, GrapeCity.Win.MultiRow.BorderBase)
        Me.CompanyNameTextBoxCell.Style = CellStyle4
        Me.CompanyNameTextBoxCell.TabIndex = 2
        Me.StoreNameTextBoxCell.Location = New System.Drawing.Point(96, 32)
        Me.StoreNameTextBoxCell.Name = "StoreNameTextBoxCell"
        Me.StoreNameTextBoxCell.Size = New System.Drawing.Size(134, 24)
        CellStyle5.BackColor = System.Drawing.Color.White
        RoundedBorder4.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder4.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder4.BottomRightCornerRadius = 0.2!
        RoundedBorder4.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder4.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder4.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle5.Border = CType(RoundedBorder4, GrapeCity.Win.MultiRow.BorderBase)
        Me.StoreNameTextBoxCell.Style = CellStyle5
        Me.StoreNameTextBoxCell.TabIndex = 3
        Me.StoreCodeLabelCell.Location = New System.Drawing.Point(238, 8)
        Me.StoreCodeLabelCell.Name = "StoreCodeLabelCell"
        Me.StoreCodeLabelCell.Selectable = False
        Me.StoreCodeLabelCell.Size = New System.Drawing.Size(144, 24)
        RoundedBorder5.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder5.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder5.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder5.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder5.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder5.TopLeftCornerRadius = 0.2!
        RoundedBorder5.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder5.TopRightCornerRadius = 0.2!
        CellStyle6.Border = CType(RoundedBorder5, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle6.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle6.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.StoreCodeLabelCell.Style = CellStyle6
        Me.StoreCodeLabelCell.TabIndex = 4
        Me.StoreCodeLabelCell.Value = "Company/Store Code"
        Me.StoreCodeTextBoxCell.Location = New System.Drawing.Point(238, 32)
        Me.StoreCodeTextBoxCell.Name = "StoreCodeTextBoxCell"
        Me.StoreCodeTextBoxCell.Size = New System.Drawing.Size(144, 24)
        CellStyle7.BackColor = System.Drawing.Color.White
        RoundedBorder6.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder6.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder6.BottomLeftCornerRadius = 0.2!
        RoundedBorder6.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder6.BottomRightCornerRadius = 0.2!
        RoundedBorder6.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder6.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder6.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle7.Border = CType(RoundedBorder6, GrapeCity.Win.MultiRow.BorderBase)
        Me.StoreCodeTextBoxCell.Style = CellStyle7
        Me.StoreCodeTextBoxCell.TabIndex = 5
        Me.VoucherTypeLabelCell.Location = New System.Drawing.Point(390, 8)
        Me.VoucherTypeLabelCell.Name = "VoucherTypeLabelCell"
        Me.VoucherTypeLabelCell.Selectable = False
        Me.VoucherTypeLabelCell.Size = New System.Drawing.Size(80, 24)
        RoundedBorder7.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder7.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder7.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder7.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder7.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder7.TopLeftCornerRadius = 0.2!
        CellStyle8.Border = CType(RoundedBorder7, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle8.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle8.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.VoucherTypeLabelCell.Style = CellStyle8
        Me.VoucherTypeLabelCell.TabIndex = 6
        Me.VoucherTypeLabelCell.Value = "Voucher Type"
        Me.VoucherNoLabelCell.Location = New System.Drawing.Point(470, 8)
        Me.VoucherNoLabelCell.Name = "VoucherNoLabelCell"
        Me.VoucherNoLabelCell.Selectable = False
        Me.VoucherNoLabelCell.Size = New System.Drawing.Size(192, 24)
        RoundedBorder8.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder8.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder8.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder8.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder8.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder8.TopRightCornerRadius = 0.2!
        CellStyle9.Border = CType(RoundedBorder8, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle9.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle9.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.VoucherNoLabelCell.Style = CellStyle9
        Me.VoucherNoLabelCell.TabIndex = 7
        Me.VoucherNoLabelCell.Value = "Voucher No."
        Me.VoucherTypeTextBoxCell.Location = New System.Drawing.Point(390, 32)
        Me.VoucherTypeTextBoxCell.Name = "VoucherTypeTextBoxCell"
        Me.VoucherTypeTextBoxCell.Size = New System.Drawing.Size(80, 24)
        CellStyle10.BackColor = System.Drawing.Color.White
        RoundedBorder9.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder9.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder9.BottomLeftCornerRadius = 0.2!
        RoundedBorder9.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder9.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder9.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle10.Border = CType(RoundedBorder9, GrapeCity.Win.MultiRow.BorderBase)
        Me.VoucherTypeTextBoxCell.Style = CellStyle10
        Me.VoucherTypeTextBoxCell.TabIndex = 8
        Me.VoucherNoTextBoxCell.Location = New System.Drawing.Point(470, 32)
        Me.VoucherNoTextBoxCell.Name = "VoucherNoTextBoxCell"
        Me.VoucherNoTextBoxCell.Size = New System.Drawing.Size(120, 24)
        CellStyle11.BackColor = System.Drawing.Color.White
        Border2.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        Border2.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        Border2.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle11.Border = CType(Border2, GrapeCity.Win.MultiRow.BorderBase)
        Me.VoucherNoTextBoxCell.Style = CellStyle11
        Me.VoucherNoTextBoxCell.TabIndex = 9
        Me.VoucherNoTextBoxCell2.Location = New System.Drawing.Point(590, 32)
        Me.VoucherNoTextBoxCell2.Name = "VoucherNoTextBoxCell2"
        Me.VoucherNoTextBoxCell2.Size = New System.Drawing.Size(72, 24)
        CellStyle12.BackColor = System.Drawing.Color.White
        RoundedBorder10.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder10.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder10.BottomRightCornerRadius = 0.2!
        RoundedBorder10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder10.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder10.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle12.Border = CType(RoundedBorder10, GrapeCity.Win.MultiRow.BorderBase)
        Me.VoucherNoTextBoxCell2.Style = CellStyle12
        Me.VoucherNoTextBoxCell2.TabIndex = 10
        Me.DealerCodeLabelCell.Location = New System.Drawing.Point(670, 8)
        Me.DealerCodeLabelCell.Name = "DealerCodeLabelCell"
        Me.DealerCodeLabelCell.Selectable = False
        Me.DealerCodeLabelCell.Size = New System.Drawing.Size(128, 24)
        RoundedBorder11.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder11.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder11.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder11.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder11.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder11.TopLeftCornerRadius = 0.2!
        RoundedBorder11.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder11.TopRightCornerRadius = 0.2!
        CellStyle13.Border = CType(RoundedBorder11, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle13.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle13.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.DealerCodeLabelCell.Style = CellStyle13
        Me.DealerCodeLabelCell.TabIndex = 11
        Me.DealerCodeLabelCell.Value = "Dealer Code"
        Me.DealerCodeTextBoxCell.Location = New System.Drawing.Point(670, 32)
        Me.DealerCodeTextBoxCell.Name = "DealerCodeTextBoxCell"
        Me.DealerCodeTextBoxCell.Size = New System.Drawing.Size(128, 24)
        CellStyle14.BackColor = System.Drawing.Color.White
        RoundedBorder12.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder12.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder12.BottomLeftCornerRadius = 0.2!
        RoundedBorder12.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder12.BottomRightCornerRadius = 0.2!
        RoundedBorder12.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder12.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder12.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle14.Border = CType(RoundedBorder12, GrapeCity.Win.MultiRow.BorderBase)
        Me.DealerCodeTextBoxCell.Style = CellStyle14
        Me.DealerCodeTextBoxCell.TabIndex = 12
        Me.DealerLabelCell.Location = New System.Drawing.Point(806, 8)
        Me.DealerLabelCell.Name = "DealerLabelCell"
        Me.DealerLabelCell.Selectable = False
        Me.DealerLabelCell.Size = New System.Drawing.Size(40, 48)
        RoundedBorder13.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder13.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder13.BottomLeftCornerRadius = 0.2!
        RoundedBorder13.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder13.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder13.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder13.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder13.TopLeftCornerRadius = 0.2!
        CellStyle15.Border = CType(RoundedBorder13, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle15.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.DealerLabelCell.Style = CellStyle15
        Me.DealerLabelCell.TabIndex = 13
        Me.DealerLabelCell.Value = "Dealer"
        Me.DealerTextBoxCell.Location = New System.Drawing.Point(846, 8)
        Me.DealerTextBoxCell.Name = "DealerTextBoxCell"
        Me.DealerTextBoxCell.Size = New System.Drawing.Size(168, 48)
        CellStyle16.BackColor = System.Drawing.Color.White
        RoundedBorder14.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder14.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder14.BottomRightCornerRadius = 0.2!
        RoundedBorder14.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder14.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder14.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder14.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder14.TopRightCornerRadius = 0.2!
        CellStyle16.Border = CType(RoundedBorder14, GrapeCity.Win.MultiRow.BorderBase)
        Me.DealerTextBoxCell.Style = CellStyle16
        Me.DealerTextBoxCell.TabIndex = 14
        Me.DateLabelCell.Location = New System.Drawing.Point(1022, 8)
        Me.DateLabelCell.Name = "DateLabelCell"
        Me.DateLabelCell.Selectable = False
        Me.DateLabelCell.Size = New System.Drawing.Size(128, 24)
        RoundedBorder15.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder15.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder15.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder15.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder15.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder15.TopLeftCornerRadius = 0.2!
        RoundedBorder15.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder15.TopRightCornerRadius = 0.2!
        CellStyle17.Border = CType(RoundedBorder15, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle17.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle17.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.DateLabelCell.Style = CellStyle17
        Me.DateLabelCell.TabIndex = 15
        Me.DateLabelCell.Value = "Date"
        Me.DateDateTimePickerCell.Location = New System.Drawing.Point(1022, 32)
        Me.DateDateTimePickerCell.Name = "DateDateTimePickerCell"
        Me.DateDateTimePickerCell.Size = New System.Drawing.Size(128, 24)
        CellStyle18.BackColor = System.Drawing.Color.White
        RoundedBorder16.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder16.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder16.BottomLeftCornerRadius = 0.2!
        RoundedBorder16.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder16.BottomRightCornerRadius = 0.2!
        RoundedBorder16.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder16.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        RoundedBorder16.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(122, Byte), Integer)))
        CellStyle18.Border = CType(RoundedBorder16, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle18.Format = "d"
        Me.DateDateTimePickerCell.Style = CellStyle18
        Me.DateDateTimePickerCell.TabIndex = 16
        Me.ColumnHeaderSection3.BackColor = System.Drawing.Color.White
        Me.ColumnHeaderSection3.Cells.Add(Me.CornerHeaderCell1)
        Me.ColumnHeaderSection3.Cells.Add(Me.ProductNameSpecificationColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.ProductCodeColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.ColorColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.SizeColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.NoColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.CaseColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.QuantityColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.EnquiryColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.CategoryColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.CostPriceColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.TotalCostPriceColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.SellingPriceColumnHeaderCell)
        Me.ColumnHeaderSection3.Cells.Add(Me.RemarksColumnHeaderCell)
        Me.ColumnHeaderSection3.Height = 40
        Me.ColumnHeaderSection3.Name = "ColumnHeaderSection3"
        Me.CornerHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CornerHeaderCell1.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.None
        Me.CornerHeaderCell1.Location = New System.Drawing.Point(6, 8)
        Me.CornerHeaderCell1.Name = "CornerHeaderCell1"
        Me.CornerHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.CornerHeaderCell1.Size = New System.Drawing.Size(24, 32)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        RoundedBorder17.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder17.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder17.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder17.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder17.TopLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder17.TopLeftCornerRadius = 0.2!
        CellStyle19.Border = CType(RoundedBorder17, GrapeCity.Win.MultiRow.BorderBase)
        Me.CornerHeaderCell1.Style = CellStyle19
        Me.CornerHeaderCell1.TabIndex = 0
        Me.ProductNameSpecificationColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProductNameSpecificationColumnHeaderCell.Location = New System.Drawing.Point(30, 8)
        Me.ProductNameSpecificationColumnHeaderCell.Name = "ProductNameSpecificationColumnHeaderCell"
        Me.ProductNameSpecificationColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ProductNameSpecificationColumnHeaderCell.Size = New System.Drawing.Size(336, 32)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle20.Border = CType(Border3, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle20.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle20.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ProductNameSpecificationColumnHeaderCell.Style = CellStyle20
        Me.ProductNameSpecificationColumnHeaderCell.TabIndex = 1
        Me.ProductNameSpecificationColumnHeaderCell.Value = "Product Name / Specification"
        Me.ProductCodeColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProductCodeColumnHeaderCell.Location = New System.Drawing.Point(366, 8)
        Me.ProductCodeColumnHeaderCell.Name = "ProductCodeColumnHeaderCell"
        Me.ProductCodeColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ProductCodeColumnHeaderCell.Size = New System.Drawing.Size(152, 32)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle21.Border = CType(Border4, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle21.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle21.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ProductCodeColumnHeaderCell.Style = CellStyle21
        Me.ProductCodeColumnHeaderCell.TabIndex = 2
        Me.ProductCodeColumnHeaderCell.Value = "Product Code"
        Me.ColorColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorColumnHeaderCell.Location = New System.Drawing.Point(518, 8)
        Me.ColorColumnHeaderCell.Name = "ColorColumnHeaderCell"
        Me.ColorColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColorColumnHeaderCell.Size = New System.Drawing.Size(72, 16)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle22.Border = CType(Border5, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle22.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle22.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColorColumnHeaderCell.Style = CellStyle22
        Me.ColorColumnHeaderCell.TabIndex = 3
        Me.ColorColumnHeaderCell.Value = "Color"
        Me.SizeColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SizeColumnHeaderCell.Location = New System.Drawing.Point(590, 8)
        Me.SizeColumnHeaderCell.Name = "SizeColumnHeaderCell"
        Me.SizeColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.SizeColumnHeaderCell.Size = New System.Drawing.Size(72, 16)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle23.Border = CType(Border6, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle23.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle23.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SizeColumnHeaderCell.Style = CellStyle23
        Me.SizeColumnHeaderCell.TabIndex = 4
        Me.SizeColumnHeaderCell.Value = "Size"
        Me.NoColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoColumnHeaderCell.Location = New System.Drawing.Point(518, 24)
        Me.NoColumnHeaderCell.Name = "NoColumnHeaderCell"
        Me.NoColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.NoColumnHeaderCell.Size = New System.Drawing.Size(72, 16)
        CellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle24.Border = CType(Border7, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle24.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle24.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.NoColumnHeaderCell.Style = CellStyle24
        Me.NoColumnHeaderCell.TabIndex = 5
        Me.NoColumnHeaderCell.Value = "No."
        Me.CaseColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CaseColumnHeaderCell.Location = New System.Drawing.Point(590, 24)
        Me.CaseColumnHeaderCell.Name = "CaseColumnHeaderCell"
        Me.CaseColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.CaseColumnHeaderCell.Size = New System.Drawing.Size(72, 16)
        CellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        CellStyle25.Border = CType(Border6, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle25.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle25.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.CaseColumnHeaderCell.Style = CellStyle25
        Me.CaseColumnHeaderCell.TabIndex = 6
        Me.CaseColumnHeaderCell.Value = "Case"
        Me.QuantityColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuantityColumnHeaderCell.Location = New System.Drawing.Point(662, 8)
        Me.QuantityColumnHeaderCell.Name = "QuantityColumnHeaderCell"
        Me.QuantityColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.QuantityColumnHeaderCell.Size = New System.Drawing.Size(56, 32)
        CellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle26.Border = CType(Border8, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle26.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle26.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.QuantityColumnHeaderCell.Style = CellStyle26
        Me.QuantityColumnHeaderCell.TabIndex = 7
        Me.QuantityColumnHeaderCell.Value = "Quantity"
        Me.EnquiryColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnquiryColumnHeaderCell.Location = New System.Drawing.Point(718, 8)
        Me.EnquiryColumnHeaderCell.Name = "EnquiryColumnHeaderCell"
        Me.EnquiryColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.EnquiryColumnHeaderCell.Size = New System.Drawing.Size(80, 32)
        CellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle27.Border = CType(Border9, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle27.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter
        CellStyle27.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.EnquiryColumnHeaderCell.Style = CellStyle27
        Me.EnquiryColumnHeaderCell.TabIndex = 8
        Me.EnquiryColumnHeaderCell.Value = "Enquiry"
        Me.CategoryColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryColumnHeaderCell.Location = New System.Drawing.Point(742, 24)
        Me.CategoryColumnHeaderCell.Name = "CategoryColumnHeaderCell"
        Me.CategoryColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.CategoryColumnHeaderCell.Size = New System.Drawing.Size(56, 16)
        CellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle28.Border = CType(Border10, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle28.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle28.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.CategoryColumnHeaderCell.Style = CellStyle28
        Me.CategoryColumnHeaderCell.TabIndex = 9
        Me.CategoryColumnHeaderCell.Value = "Category"
        Me.CostPriceColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CostPriceColumnHeaderCell.Location = New System.Drawing.Point(798, 8)
        Me.CostPriceColumnHeaderCell.Name = "CostPriceColumnHeaderCell"
        Me.CostPriceColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.CostPriceColumnHeaderCell.Size = New System.Drawing.Size(56, 32)
        CellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border11.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border11.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border11.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border11.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle29.Border = CType(Border11, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle29.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle29.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.CostPriceColumnHeaderCell.Style = CellStyle29
        Me.CostPriceColumnHeaderCell.TabIndex = 10
        Me.CostPriceColumnHeaderCell.Value = "Cost Price"
        Me.TotalCostPriceColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalCostPriceColumnHeaderCell.Location = New System.Drawing.Point(854, 8)
        Me.TotalCostPriceColumnHeaderCell.Name = "TotalCostPriceColumnHeaderCell"
        Me.TotalCostPriceColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.TotalCostPriceColumnHeaderCell.Size = New System.Drawing.Size(80, 32)
        CellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle30.Border = CType(Border12, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle30.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle30.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TotalCostPriceColumnHeaderCell.Style = CellStyle30
        Me.TotalCostPriceColumnHeaderCell.TabIndex = 11
        Me.TotalCostPriceColumnHeaderCell.Value = "Total Cost Price"
        Me.SellingPriceColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SellingPriceColumnHeaderCell.Location = New System.Drawing.Point(934, 8)
        Me.SellingPriceColumnHeaderCell.Name = "SellingPriceColumnHeaderCell"
        Me.SellingPriceColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.SellingPriceColumnHeaderCell.Size = New System.Drawing.Size(80, 32)
        CellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle31.Border = CType(Border13, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle31.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle31.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SellingPriceColumnHeaderCell.Style = CellStyle31
        Me.SellingPriceColumnHeaderCell.TabIndex = 12
        Me.SellingPriceColumnHeaderCell.Value = "Sale Price"
        Me.RemarksColumnHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemarksColumnHeaderCell.Location = New System.Drawing.Point(1014, 8)
        Me.RemarksColumnHeaderCell.Name = "RemarksColumnHeaderCell"
        Me.RemarksColumnHeaderCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.RemarksColumnHeaderCell.Size = New System.Drawing.Size(136, 32)
        CellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        RoundedBorder18.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder18.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder18.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder18.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder18.TopRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder18.TopRightCornerRadius = 0.2!
        CellStyle32.Border = CType(RoundedBorder18, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle32.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle32.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RemarksColumnHeaderCell.Style = CellStyle32
        Me.RemarksColumnHeaderCell.TabIndex = 13
        Me.RemarksColumnHeaderCell.Value = "Remarks"
        Me.ColumnFooterSection1.BackColor = System.Drawing.Color.White
        Me.ColumnFooterSection1.Cells.Add(Me.TotalHeaderCell)
        Me.ColumnFooterSection1.Cells.Add(Me.TotalQuantitySummaryCell)
        Me.ColumnFooterSection1.Cells.Add(Me.TotalAmountHeaderCell)
        Me.ColumnFooterSection1.Cells.Add(Me.GrandTotalCostPriceSummaryCell)
        Me.ColumnFooterSection1.Cells.Add(Me.TotalSellingPriceSummaryCell)
        Me.ColumnFooterSection1.Height = 32
        Me.ColumnFooterSection1.Name = "ColumnFooterSection1"
        Me.ColumnFooterSection1.ReadOnly = False
        Me.ColumnFooterSection1.Selectable = True
        Me.TotalHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalHeaderCell.Location = New System.Drawing.Point(590, 0)
        Me.TotalHeaderCell.Name = "TotalHeaderCell"
        Me.TotalHeaderCell.Size = New System.Drawing.Size(72, 24)
        CellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        RoundedBorder19.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder19.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder19.BottomLeftCornerRadius = 0.2!
        RoundedBorder19.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder19.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder19.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle33.Border = CType(RoundedBorder19, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle33.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle33.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TotalHeaderCell.Style = CellStyle33
        Me.TotalHeaderCell.TabIndex = 0
        Me.TotalHeaderCell.Value = "Total"
        MathStatistics1.CellName = "QuantityTextBoxCell"
        Me.TotalQuantitySummaryCell.Calculation = MathStatistics1
        Me.TotalQuantitySummaryCell.Location = New System.Drawing.Point(662, 0)
        Me.TotalQuantitySummaryCell.Name = "TotalQuantitySummaryCell"
        Me.TotalQuantitySummaryCell.Size = New System.Drawing.Size(56, 24)
        RoundedBorder20.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder20.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder20.BottomRightCornerRadius = 0.2!
        RoundedBorder20.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder20.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder20.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle34.Border = CType(RoundedBorder20, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TotalQuantitySummaryCell.Style = CellStyle34
        Me.TotalQuantitySummaryCell.TabIndex = 1
        Me.TotalAmountHeaderCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalAmountHeaderCell.Location = New System.Drawing.Point(774, 0)
        Me.TotalAmountHeaderCell.Name = "TotalAmountHeaderCell"
        Me.TotalAmountHeaderCell.Size = New System.Drawing.Size(80, 24)
        CellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        RoundedBorder21.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder21.BottomLeftCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder21.BottomLeftCornerRadius = 0.2!
        RoundedBorder21.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder21.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder21.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle35.Border = CType(RoundedBorder21, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle35.TextAdjustment = CType(6, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle35.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TotalAmountHeaderCell.Style = CellStyle35
        Me.TotalAmountHeaderCell.TabIndex = 2
        Me.TotalAmountHeaderCell.Value = "Total Amount"
        MathStatistics2.CellName = "TotalCostPriceSummaryCell"
        Me.GrandTotalCostPriceSummaryCell.Calculation = MathStatistics2
        Me.GrandTotalCostPriceSummaryCell.Location = New System.Drawing.Point(854, 0)
        Me.GrandTotalCostPriceSummaryCell.Name = "GrandTotalCostPriceSummaryCell"
        Me.GrandTotalCostPriceSummaryCell.Size = New System.Drawing.Size(80, 24)
        RoundedBorder22.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder22.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder22.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder22.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle36.Border = CType(RoundedBorder22, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle36.Format = "C2"
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.GrandTotalCostPriceSummaryCell.Style = CellStyle36
        Me.GrandTotalCostPriceSummaryCell.TabIndex = 3
        MathStatistics3.CellName = "SellingPriceSummaryCell"
        Me.TotalSellingPriceSummaryCell.Calculation = MathStatistics3
        Me.TotalSellingPriceSummaryCell.Location = New System.Drawing.Point(934, 0)
        Me.TotalSellingPriceSummaryCell.Name = "TotalSellingPriceSummaryCell"
        Me.TotalSellingPriceSummaryCell.Size = New System.Drawing.Size(80, 24)
        RoundedBorder23.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder23.BottomRightCornerLine = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder23.BottomRightCornerRadius = 0.2!
        RoundedBorder23.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder23.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        RoundedBorder23.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle37.Border = CType(RoundedBorder23, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle37.Format = "C2"
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TotalSellingPriceSummaryCell.Style = CellStyle37
        Me.TotalSellingPriceSummaryCell.TabIndex = 4
        Me.RowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RowHeaderCell1.Location = New System.Drawing.Point(6, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.RowHeaderCell1.Size = New System.Drawing.Size(24, 32)
        CellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle38.Border = CType(Border14, GrapeCity.Win.MultiRow.BorderBase)
        Me.RowHeaderCell1.Style = CellStyle38
        Me.RowHeaderCell1.TabIndex = 0
        Me.RowHeaderCell1.ValueFormat = "%1%"
        Me.ProductNameSpecificationTextBoxCell.DataField = "ProductNameSpecification"
        Me.ProductNameSpecificationTextBoxCell.Location = New System.Drawing.Point(30, 0)
        Me.ProductNameSpecificationTextBoxCell.Name = "ProductNameSpecificationTextBoxCell"
        Me.ProductNameSpecificationTextBoxCell.Size = New System.Drawing.Size(336, 32)
        Border15.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle39.Border = CType(Border15, GrapeCity.Win.MultiRow.BorderBase)
        Me.ProductNameSpecificationTextBoxCell.Style = CellStyle39
        Me.ProductNameSpecificationTextBoxCell.TabIndex = 1
        Me.ProductCodeTextBoxCell.DataField = "ProductCode"
        Me.ProductCodeTextBoxCell.Location = New System.Drawing.Point(366, 0)
        Me.ProductCodeTextBoxCell.Name = "ProductCodeTextBoxCell"
        Me.ProductCodeTextBoxCell.Size = New System.Drawing.Size(152, 32)
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle40.Border = CType(Border16, GrapeCity.Win.MultiRow.BorderBase)
        Me.ProductCodeTextBoxCell.Style = CellStyle40
        Me.ProductCodeTextBoxCell.TabIndex = 2
        Me.ColorTextBoxCell.DataField = "Color"
        Me.ColorTextBoxCell.Location = New System.Drawing.Point(518, 0)
        Me.ColorTextBoxCell.Name = "ColorTextBoxCell"
        Me.ColorTextBoxCell.Size = New System.Drawing.Size(72, 16)
        Border17.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border17.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border17.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border17.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle41.Border = CType(Border17, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColorTextBoxCell.Style = CellStyle41
        Me.ColorTextBoxCell.TabIndex = 3
        Me.SizeTextBoxCell.DataField = "Size"
        Me.SizeTextBoxCell.Location = New System.Drawing.Point(590, 0)
        Me.SizeTextBoxCell.Name = "SizeTextBoxCell"
        Me.SizeTextBoxCell.Size = New System.Drawing.Size(72, 16)
        Border18.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border18.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border18.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border18.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle42.Border = CType(Border18, GrapeCity.Win.MultiRow.BorderBase)
        Me.SizeTextBoxCell.Style = CellStyle42
        Me.SizeTextBoxCell.TabIndex = 4
        Me.QuantityTextBoxCell.DataField = "Quantity"
        Me.QuantityTextBoxCell.Location = New System.Drawing.Point(662, 0)
        Me.QuantityTextBoxCell.Name = "QuantityTextBoxCell"
        Me.QuantityTextBoxCell.Size = New System.Drawing.Size(56, 32)
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle43.Border = CType(Border19, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle43.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.QuantityTextBoxCell.Style = CellStyle43
        Me.QuantityTextBoxCell.TabIndex = 7
        Me.EnquiryTextBoxCell.Location = New System.Drawing.Point(718, 0)
        Me.EnquiryTextBoxCell.Name = "EnquiryTextBoxCell"
        Me.EnquiryTextBoxCell.Size = New System.Drawing.Size(24, 32)
        Border20.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border20.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border20.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle44.Border = CType(Border20, GrapeCity.Win.MultiRow.BorderBase)
        Me.EnquiryTextBoxCell.Style = CellStyle44
        Me.EnquiryTextBoxCell.TabIndex = 8
        Me.CategoryTextBoxCell.Location = New System.Drawing.Point(742, 0)
        Me.CategoryTextBoxCell.Name = "CategoryTextBoxCell"
        Me.CategoryTextBoxCell.Size = New System.Drawing.Size(56, 32)
        Border21.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border21.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border21.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border21.Top = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle45.Border = CType(Border21, GrapeCity.Win.MultiRow.BorderBase)
        Me.CategoryTextBoxCell.Style = CellStyle45
        Me.CategoryTextBoxCell.TabIndex = 9
        Me.CostPriceTextBoxCell.DataField = "CostPrice"
        Me.CostPriceTextBoxCell.Location = New System.Drawing.Point(798, 0)
        Me.CostPriceTextBoxCell.Name = "CostPriceTextBoxCell"
        Me.CostPriceTextBoxCell.Size = New System.Drawing.Size(56, 32)
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle46.Border = CType(Border22, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.CostPriceTextBoxCell.Style = CellStyle46
        Me.CostPriceTextBoxCell.TabIndex = 10
        Expression1.ExpressionString = "CostPriceTextBoxCell*QuantityTextBoxCell"
        Me.TotalCostPriceSummaryCell.Calculation = Expression1
        Me.TotalCostPriceSummaryCell.Location = New System.Drawing.Point(854, 0)
        Me.TotalCostPriceSummaryCell.Name = "TotalCostPriceSummaryCell"
        Me.TotalCostPriceSummaryCell.ReadOnly = False
        Me.TotalCostPriceSummaryCell.Size = New System.Drawing.Size(80, 32)
        Border23.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle47.Border = CType(Border23, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle47.Format = "C2"
        CellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TotalCostPriceSummaryCell.Style = CellStyle47
        Me.TotalCostPriceSummaryCell.TabIndex = 11
        Expression2.ExpressionString = "TotalCostPriceSummaryCell*1.25"
        Me.SellingPriceSummaryCell.Calculation = Expression2
        Me.SellingPriceSummaryCell.Location = New System.Drawing.Point(934, 0)
        Me.SellingPriceSummaryCell.Name = "SellingPriceSummaryCell"
        Me.SellingPriceSummaryCell.ReadOnly = False
        Me.SellingPriceSummaryCell.Size = New System.Drawing.Size(80, 32)
        Border24.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle48.Border = CType(Border24, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle48.Format = "C2"
        CellStyle48.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.SellingPriceSummaryCell.Style = CellStyle48
        Me.SellingPriceSummaryCell.TabIndex = 12
        Me.RemarksTextBoxCell.Location = New System.Drawing.Point(1014, 0)
        Me.RemarksTextBoxCell.Name = "RemarksTextBoxCell"
        Me.RemarksTextBoxCell.Size = New System.Drawing.Size(136, 32)
        Border25.Outline = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle49.Border = CType(Border25, GrapeCity.Win.MultiRow.BorderBase)
        Me.RemarksTextBoxCell.Style = CellStyle49
        Me.RemarksTextBoxCell.TabIndex = 13
        Me.NoTextBoxCell.DataField = "No."
        Me.NoTextBoxCell.Location = New System.Drawing.Point(518, 16)
        Me.NoTextBoxCell.Name = "NoTextBoxCell"
        Me.NoTextBoxCell.Size = New System.Drawing.Size(72, 16)
        Border26.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border26.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border26.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle50.Border = CType(Border26, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle50.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.NoTextBoxCell.Style = CellStyle50
        Me.NoTextBoxCell.TabIndex = 5
        Me.CaseTextBoxCell.DataField = "Case"
        Me.CaseTextBoxCell.Location = New System.Drawing.Point(590, 16)
        Me.CaseTextBoxCell.Name = "CaseTextBoxCell"
        Me.CaseTextBoxCell.Size = New System.Drawing.Size(72, 16)
        Border27.Bottom = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border27.Left = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        Border27.Right = New GrapeCity.Win.MultiRow.Line(CType(6, GrapeCity.Win.MultiRow.LineStyle), System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(179, Byte), Integer)))
        CellStyle51.Border = CType(Border27, GrapeCity.Win.MultiRow.BorderBase)
        CellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.CaseTextBoxCell.Style = CellStyle51
        Me.CaseTextBoxCell.TabIndex = 6
        Me.ColumnFooters.AddRange(New GrapeCity.Win.MultiRow.ColumnFooterSection() {Me.ColumnFooterSection1})
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1, Me.ColumnHeaderSection2, Me.ColumnHeaderSection3})
        Me.Width = 1160
    End Sub
    Private ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ColumnHeaderSection2 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnHeaderSection3 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnFooterSection1 As GrapeCity.Win.MultiRow.ColumnFooterSection
    Friend WithEvents CompanyNameLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents StoreNameLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents CompanyNameTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents StoreNameTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents StoreCodeLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents StoreCodeTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents VoucherTypeLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Private WithEvents VoucherTypeTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents VoucherNoLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Private WithEvents VoucherNoTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents VoucherNoTextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents DealerCodeLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Private WithEvents DealerCodeTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents DealerLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Private WithEvents DealerTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents DateLabelCell As GrapeCity.Win.MultiRow.LabelCell
    Private WithEvents DateDateTimePickerCell As GrapeCity.Win.MultiRow.DateTimePickerCell
    Private WithEvents CornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private WithEvents ProductNameSpecificationColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ProductCodeColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents ColorColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents NoColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents SizeColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents CaseColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents QuantityColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents EnquiryColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents CategoryColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents CostPriceColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents TotalCostPriceColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents SellingPriceColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents RemarksColumnHeaderCell As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Private WithEvents ProductNameSpecificationTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents ProductCodeTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents ColorTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents SizeTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents QuantityTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents EnquiryTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents CategoryTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents CostPriceTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TotalCostPriceSummaryCell As GrapeCity.Win.MultiRow.SummaryCell
    Private WithEvents SellingPriceSummaryCell As GrapeCity.Win.MultiRow.SummaryCell
    Private WithEvents RemarksTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents NoTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents CaseTextBoxCell As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TotalHeaderCell As GrapeCity.Win.MultiRow.HeaderCell
    Private WithEvents TotalQuantitySummaryCell As GrapeCity.Win.MultiRow.SummaryCell
    Private WithEvents TotalAmountHeaderCell As GrapeCity.Win.MultiRow.HeaderCell
    Private WithEvents GrandTotalCostPriceSummaryCell As GrapeCity.Win.MultiRow.SummaryCell
    Private WithEvents TotalSellingPriceSummaryCell As GrapeCity.Win.MultiRow.SummaryCell
End Class
