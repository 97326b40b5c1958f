Namespace Demo2008.Demo.Cells
Partial Public NotInheritable Class CommonCellsTemplate
	Inherits GrapeCity.Win.MultiRow.Template

	'テンプレートがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'ウィンドウ フォーム デザイナーから必要です。
	Private components As System.ComponentModel.IContainer = Nothing

	'メモ: 以下のプロシージャは 'ウィンドウ フォーム デザイナーから必要です。
	'Windows フォーム デザイナーを使用して変更できます。 
	'コード エディタを使って変更しないでください。
	Private Sub InitializeComponent()
		Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommonCellsTemplate))
		Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim Expression1 As GrapeCity.Win.MultiRow.Expression = New GrapeCity.Win.MultiRow.Expression
		Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
		Me.rowHeaderCell2 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.textBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
		Me.rowHeaderCell3 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.richTextBoxCell1 = New GrapeCity.Win.MultiRow.RichTextBoxCell
		Me.rowHeaderCell4 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.labelCell1 = New GrapeCity.Win.MultiRow.LabelCell
		Me.rowHeaderCell5 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.linkLabelCell1 = New GrapeCity.Win.MultiRow.LinkLabelCell
		Me.rowHeaderCell6 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.buttonCell1 = New GrapeCity.Win.MultiRow.ButtonCell
		Me.rowHeaderCell7 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.maskedTextBoxCell1 = New GrapeCity.Win.MultiRow.MaskedTextBoxCell
		Me.rowHeaderCell8 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.comboBoxCell1 = New GrapeCity.Win.MultiRow.ComboBoxCell
		Me.rowHeaderCell9 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.imageCell1 = New GrapeCity.Win.MultiRow.ImageCell
		Me.rowHeaderCell10 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.dateTimePickerCell1 = New GrapeCity.Win.MultiRow.DateTimePickerCell
		Me.rowHeaderCell11 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.domainUpDownCell1 = New GrapeCity.Win.MultiRow.DomainUpDownCell
		Me.rowHeaderCell12 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.numericUpDownCell1 = New GrapeCity.Win.MultiRow.NumericUpDownCell
		Me.rowHeaderCell13 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.summaryCell1 = New GrapeCity.Win.MultiRow.SummaryCell
		Me.rowHeaderCell14 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.rowHeaderCell15 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.trackBarCell1 = New GrapeCity.Win.MultiRow.TrackBarCell
		Me.rowHeaderCell16 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.rowHeaderCell17 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.checkBoxCell1 = New GrapeCity.Win.MultiRow.CheckBoxCell
		Me.rowHeaderCell18 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.progressBarCell1 = New GrapeCity.Win.MultiRow.ProgressBarCell
		Me.rowHeaderCell19 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.radioGroupCell1 = New GrapeCity.Win.MultiRow.RadioGroupCell
		Me.rowHeaderCell20 = New GrapeCity.Win.MultiRow.RowHeaderCell
		Me.popupCell1 = New GrapeCity.Win.MultiRow.PopupCell
		Row.Cells.Add(Me.rowHeaderCell2)
		Row.Cells.Add(Me.textBoxCell1)
		Row.Cells.Add(Me.rowHeaderCell3)
		Row.Cells.Add(Me.richTextBoxCell1)
		Row.Cells.Add(Me.rowHeaderCell4)
		Row.Cells.Add(Me.labelCell1)
		Row.Cells.Add(Me.rowHeaderCell5)
		Row.Cells.Add(Me.linkLabelCell1)
		Row.Cells.Add(Me.rowHeaderCell6)
		Row.Cells.Add(Me.buttonCell1)
		Row.Cells.Add(Me.rowHeaderCell7)
		Row.Cells.Add(Me.maskedTextBoxCell1)
		Row.Cells.Add(Me.rowHeaderCell8)
		Row.Cells.Add(Me.comboBoxCell1)
		Row.Cells.Add(Me.rowHeaderCell9)
		Row.Cells.Add(Me.imageCell1)
		Row.Cells.Add(Me.rowHeaderCell10)
		Row.Cells.Add(Me.dateTimePickerCell1)
		Row.Cells.Add(Me.rowHeaderCell11)
		Row.Cells.Add(Me.domainUpDownCell1)
		Row.Cells.Add(Me.rowHeaderCell12)
		Row.Cells.Add(Me.numericUpDownCell1)
		Row.Cells.Add(Me.rowHeaderCell13)
		Row.Cells.Add(Me.summaryCell1)
		Row.Cells.Add(Me.rowHeaderCell14)
		Row.Cells.Add(Me.rowHeaderCell1)
		Row.Cells.Add(Me.rowHeaderCell15)
		Row.Cells.Add(Me.trackBarCell1)
		Row.Cells.Add(Me.rowHeaderCell16)
		Row.Cells.Add(Me.headerCell1)
		Row.Cells.Add(Me.rowHeaderCell17)
		Row.Cells.Add(Me.checkBoxCell1)
		Row.Cells.Add(Me.rowHeaderCell18)
		Row.Cells.Add(Me.progressBarCell1)
		Row.Cells.Add(Me.rowHeaderCell19)
		Row.Cells.Add(Me.radioGroupCell1)
		Row.Cells.Add(Me.rowHeaderCell20)
		Row.Cells.Add(Me.popupCell1)
		Row.Height = 300
		'
		'rowHeaderCell2
		'
		Me.rowHeaderCell2.Location = New System.Drawing.Point(0, 0)
		Me.rowHeaderCell2.Name = "rowHeaderCell2"
		Me.rowHeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell2.ShowIndicator = False
		Me.rowHeaderCell2.Size = New System.Drawing.Size(173, 30)
		CellStyle1.Border = Border1
		CellStyle1.Image = CType(resources.GetObject("CellStyle1.Image"), System.Drawing.Image)
		CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell2.Style = CellStyle1
		Me.rowHeaderCell2.TabIndex = 0
		Me.rowHeaderCell2.UseVisualStyleBackColor = False
		Me.rowHeaderCell2.Value = "TextBoxCell"
		'
		'textBoxCell1
		'
		Me.textBoxCell1.Location = New System.Drawing.Point(173, 0)
		Me.textBoxCell1.Name = "textBoxCell1"
		Me.textBoxCell1.Size = New System.Drawing.Size(150, 30)
		Me.textBoxCell1.TabIndex = 1
		Me.textBoxCell1.Value = "TextBoxCell"
		'
		'rowHeaderCell3
		'
		Me.rowHeaderCell3.Location = New System.Drawing.Point(323, 0)
		Me.rowHeaderCell3.Name = "rowHeaderCell3"
		Me.rowHeaderCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell3.ShowIndicator = False
		Me.rowHeaderCell3.ShowRowError = False
		Me.rowHeaderCell3.Size = New System.Drawing.Size(173, 30)
		CellStyle2.Border = Border2
		CellStyle2.Image = CType(resources.GetObject("CellStyle2.Image"), System.Drawing.Image)
		CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell3.Style = CellStyle2
		Me.rowHeaderCell3.TabIndex = 2
		Me.rowHeaderCell3.Value = "RichTextBoxCell"
		'
		'richTextBoxCell1
		'
		Me.richTextBoxCell1.Location = New System.Drawing.Point(496, 0)
		Me.richTextBoxCell1.Name = "richTextBoxCell1"
		Me.richTextBoxCell1.Size = New System.Drawing.Size(150, 30)
		Me.richTextBoxCell1.TabIndex = 3
		Me.richTextBoxCell1.Value = resources.GetString("richTextBoxCell1.Value")
		'
		'rowHeaderCell4
		'
		Me.rowHeaderCell4.Location = New System.Drawing.Point(0, 30)
		Me.rowHeaderCell4.Name = "rowHeaderCell4"
		Me.rowHeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell4.ShowIndicator = False
		Me.rowHeaderCell4.ShowRowError = False
		Me.rowHeaderCell4.Size = New System.Drawing.Size(173, 30)
		CellStyle3.Border = Border3
		CellStyle3.Image = CType(resources.GetObject("CellStyle3.Image"), System.Drawing.Image)
		CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle3.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell4.Style = CellStyle3
		Me.rowHeaderCell4.TabIndex = 4
		Me.rowHeaderCell4.Value = "LabelCell"
		'
		'labelCell1
		'
		Me.labelCell1.Location = New System.Drawing.Point(173, 30)
		Me.labelCell1.Name = "labelCell1"
		Me.labelCell1.Size = New System.Drawing.Size(150, 30)
		Me.labelCell1.TabIndex = 5
		Me.labelCell1.Value = "LabelCell"
		'
		'rowHeaderCell5
		'
		Me.rowHeaderCell5.Location = New System.Drawing.Point(323, 30)
		Me.rowHeaderCell5.Name = "rowHeaderCell5"
		Me.rowHeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell5.ShowIndicator = False
		Me.rowHeaderCell5.ShowRowError = False
		Me.rowHeaderCell5.Size = New System.Drawing.Size(173, 30)
		CellStyle4.Border = Border4
		CellStyle4.Image = CType(resources.GetObject("CellStyle4.Image"), System.Drawing.Image)
		CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell5.Style = CellStyle4
		Me.rowHeaderCell5.TabIndex = 6
		Me.rowHeaderCell5.Value = "LinkLabelCell"
		'
		'linkLabelCell1
		'
		Me.linkLabelCell1.Location = New System.Drawing.Point(496, 30)
		Me.linkLabelCell1.Name = "linkLabelCell1"
		Me.linkLabelCell1.Size = New System.Drawing.Size(150, 30)
		Me.linkLabelCell1.TabIndex = 7
		Me.linkLabelCell1.Value = "LinkLabelCell"
		'
		'rowHeaderCell6
		'
		Me.rowHeaderCell6.Location = New System.Drawing.Point(0, 60)
		Me.rowHeaderCell6.Name = "rowHeaderCell6"
		Me.rowHeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell6.ShowIndicator = False
		Me.rowHeaderCell6.ShowRowError = False
		Me.rowHeaderCell6.Size = New System.Drawing.Size(173, 30)
		CellStyle5.Border = Border5
		CellStyle5.Image = CType(resources.GetObject("CellStyle5.Image"), System.Drawing.Image)
		CellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle5.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell6.Style = CellStyle5
		Me.rowHeaderCell6.TabIndex = 8
		Me.rowHeaderCell6.Value = "ButtonCell"
		'
		'buttonCell1
		'
		Me.buttonCell1.Location = New System.Drawing.Point(173, 60)
		Me.buttonCell1.Name = "buttonCell1"
		Me.buttonCell1.Size = New System.Drawing.Size(150, 30)
		Me.buttonCell1.TabIndex = 9
		Me.buttonCell1.Value = "ButtonCell"
		'
		'rowHeaderCell7
		'
		Me.rowHeaderCell7.Location = New System.Drawing.Point(323, 60)
		Me.rowHeaderCell7.Name = "rowHeaderCell7"
		Me.rowHeaderCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell7.ShowIndicator = False
		Me.rowHeaderCell7.ShowRowError = False
		Me.rowHeaderCell7.Size = New System.Drawing.Size(173, 30)
		CellStyle6.Border = Border6
		CellStyle6.Image = CType(resources.GetObject("CellStyle6.Image"), System.Drawing.Image)
		CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle6.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell7.Style = CellStyle6
		Me.rowHeaderCell7.TabIndex = 10
		Me.rowHeaderCell7.Value = "MaskCell"
		'
		'maskedTextBoxCell1
		'
		Me.maskedTextBoxCell1.Location = New System.Drawing.Point(496, 60)
		Me.maskedTextBoxCell1.Mask = "000-0000"
		Me.maskedTextBoxCell1.Name = "maskedTextBoxCell1"
		Me.maskedTextBoxCell1.Size = New System.Drawing.Size(150, 30)
		Me.maskedTextBoxCell1.TabIndex = 11
		'
		'rowHeaderCell8
		'
		Me.rowHeaderCell8.Location = New System.Drawing.Point(0, 90)
		Me.rowHeaderCell8.Name = "rowHeaderCell8"
		Me.rowHeaderCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell8.ShowIndicator = False
		Me.rowHeaderCell8.ShowRowError = False
		Me.rowHeaderCell8.Size = New System.Drawing.Size(173, 30)
		CellStyle7.Border = Border7
		CellStyle7.Image = CType(resources.GetObject("CellStyle7.Image"), System.Drawing.Image)
		CellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle7.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell8.Style = CellStyle7
		Me.rowHeaderCell8.TabIndex = 12
		Me.rowHeaderCell8.Value = "ComboBoxCell"
		'
		'comboBoxCell1
		'
		Me.comboBoxCell1.DropDownStyle = GrapeCity.Win.MultiRow.MultiRowComboBoxStyle.DropDown
		Me.comboBoxCell1.Items.AddRange(New Object() {"CombinationsItem1", "CombinationsItem2", "CombinationsItem3", "CombinationsItem4"})
		Me.comboBoxCell1.Location = New System.Drawing.Point(173, 90)
		Me.comboBoxCell1.Name = "comboBoxCell1"
		Me.comboBoxCell1.Size = New System.Drawing.Size(150, 30)
		Me.comboBoxCell1.TabIndex = 13
		Me.comboBoxCell1.Value = "ComboBoxCell"
		'
		'rowHeaderCell9
		'
		Me.rowHeaderCell9.Location = New System.Drawing.Point(323, 90)
		Me.rowHeaderCell9.Name = "rowHeaderCell9"
		Me.rowHeaderCell9.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell9.ShowIndicator = False
		Me.rowHeaderCell9.ShowRowError = False
		Me.rowHeaderCell9.Size = New System.Drawing.Size(173, 30)
		CellStyle8.Border = Border8
		CellStyle8.Image = CType(resources.GetObject("CellStyle8.Image"), System.Drawing.Image)
		CellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell9.Style = CellStyle8
		Me.rowHeaderCell9.TabIndex = 14
		Me.rowHeaderCell9.Value = "ImageCell"
		'
		'imageCell1
		'
		Me.imageCell1.Location = New System.Drawing.Point(496, 90)
		Me.imageCell1.Name = "imageCell1"
		Me.imageCell1.Size = New System.Drawing.Size(150, 30)
		Me.imageCell1.TabIndex = 15
		Me.imageCell1.Value = resources.GetObject("imageCell1.Value")
		'
		'rowHeaderCell10
		'
		Me.rowHeaderCell10.Location = New System.Drawing.Point(0, 120)
		Me.rowHeaderCell10.Name = "rowHeaderCell10"
		Me.rowHeaderCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell10.ShowIndicator = False
		Me.rowHeaderCell10.ShowRowError = False
		Me.rowHeaderCell10.Size = New System.Drawing.Size(173, 30)
		CellStyle9.Border = Border9
		CellStyle9.Image = CType(resources.GetObject("CellStyle9.Image"), System.Drawing.Image)
		CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell10.Style = CellStyle9
		Me.rowHeaderCell10.TabIndex = 16
		Me.rowHeaderCell10.ToolTipText = "DataTimePickerCell"
		Me.rowHeaderCell10.Value = "DateTimePickerCell"
		'
		'dateTimePickerCell1
		'
		Me.dateTimePickerCell1.Location = New System.Drawing.Point(173, 120)
		Me.dateTimePickerCell1.Name = "dateTimePickerCell1"
		Me.dateTimePickerCell1.Size = New System.Drawing.Size(150, 30)
		Me.dateTimePickerCell1.TabIndex = 17
		Me.dateTimePickerCell1.Value = New Date(2009, 6, 17, 0, 0, 0, 0)
		'
		'rowHeaderCell11
		'
		Me.rowHeaderCell11.Location = New System.Drawing.Point(323, 120)
		Me.rowHeaderCell11.Name = "rowHeaderCell11"
		Me.rowHeaderCell11.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell11.ShowIndicator = False
		Me.rowHeaderCell11.ShowRowError = False
		Me.rowHeaderCell11.Size = New System.Drawing.Size(173, 30)
		CellStyle10.Border = Border10
		CellStyle10.Image = CType(resources.GetObject("CellStyle10.Image"), System.Drawing.Image)
		CellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle10.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell11.Style = CellStyle10
		Me.rowHeaderCell11.TabIndex = 18
		Me.rowHeaderCell11.Value = "DomainUpDownCell"
		'
		'domainUpDownCell1
		'
		Me.domainUpDownCell1.Items.AddRange(New Object() {"Item1", "Item2", "Item3", "Item4", "Item5"})
		Me.domainUpDownCell1.Location = New System.Drawing.Point(496, 120)
		Me.domainUpDownCell1.Name = "domainUpDownCell1"
		Me.domainUpDownCell1.Size = New System.Drawing.Size(150, 30)
		Me.domainUpDownCell1.TabIndex = 19
		Me.domainUpDownCell1.Value = "DomainUpDownCell"
		'
		'rowHeaderCell12
		'
		Me.rowHeaderCell12.Location = New System.Drawing.Point(0, 150)
		Me.rowHeaderCell12.Name = "rowHeaderCell12"
		Me.rowHeaderCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell12.ShowIndicator = False
		Me.rowHeaderCell12.ShowRowError = False
		Me.rowHeaderCell12.Size = New System.Drawing.Size(173, 30)
		CellStyle11.Border = Border11
		CellStyle11.Image = CType(resources.GetObject("CellStyle11.Image"), System.Drawing.Image)
		CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle11.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell12.Style = CellStyle11
		Me.rowHeaderCell12.TabIndex = 20
		Me.rowHeaderCell12.Value = "NumericUpDownCell"
		'
		'numericUpDownCell1
		'
		Me.numericUpDownCell1.Location = New System.Drawing.Point(173, 150)
		Me.numericUpDownCell1.Name = "numericUpDownCell1"
		Me.numericUpDownCell1.Size = New System.Drawing.Size(150, 30)
		Me.numericUpDownCell1.TabIndex = 21
		Me.numericUpDownCell1.Value = New Decimal(New Integer() {100, 0, 0, 0})
		'
		'rowHeaderCell13
		'
		Me.rowHeaderCell13.Location = New System.Drawing.Point(323, 150)
		Me.rowHeaderCell13.Name = "rowHeaderCell13"
		Me.rowHeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell13.ShowIndicator = False
		Me.rowHeaderCell13.ShowRowError = False
		Me.rowHeaderCell13.Size = New System.Drawing.Size(173, 30)
		CellStyle12.Border = Border12
		CellStyle12.Image = CType(resources.GetObject("CellStyle12.Image"), System.Drawing.Image)
		CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle12.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell13.Style = CellStyle12
		Me.rowHeaderCell13.TabIndex = 22
		Me.rowHeaderCell13.Value = "SummaryCell"
		'
		'summaryCell1
		'
		Expression1.ExpressionString = "= (numericUpDownCell1 * 2) + 100"
		Me.summaryCell1.Calculation = Expression1
		Me.summaryCell1.Location = New System.Drawing.Point(496, 150)
		Me.summaryCell1.Name = "summaryCell1"
		Me.summaryCell1.Size = New System.Drawing.Size(150, 30)
		Me.summaryCell1.TabIndex = 23
		Me.summaryCell1.ToolTipText = "= (numericUpDownCell1 * 2) + 100"
		'
		'rowHeaderCell14
		'
		Me.rowHeaderCell14.Location = New System.Drawing.Point(0, 180)
		Me.rowHeaderCell14.Name = "rowHeaderCell14"
		Me.rowHeaderCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell14.ShowIndicator = False
		Me.rowHeaderCell14.ShowRowError = False
		Me.rowHeaderCell14.Size = New System.Drawing.Size(173, 30)
		CellStyle13.Border = Border13
		CellStyle13.Image = CType(resources.GetObject("CellStyle13.Image"), System.Drawing.Image)
		CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle13.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell14.Style = CellStyle13
		Me.rowHeaderCell14.TabIndex = 24
		Me.rowHeaderCell14.Value = "RowHeaderCell"
		'
		'rowHeaderCell1
		'
		Me.rowHeaderCell1.Location = New System.Drawing.Point(173, 180)
		Me.rowHeaderCell1.Name = "rowHeaderCell1"
		Me.rowHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell1.Size = New System.Drawing.Size(150, 30)
		Me.rowHeaderCell1.TabIndex = 25
		Me.rowHeaderCell1.Value = "RowHeaderCell"
		'
		'rowHeaderCell15
		'
		Me.rowHeaderCell15.Location = New System.Drawing.Point(323, 180)
		Me.rowHeaderCell15.Name = "rowHeaderCell15"
		Me.rowHeaderCell15.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell15.ShowIndicator = False
		Me.rowHeaderCell15.ShowRowError = False
		Me.rowHeaderCell15.Size = New System.Drawing.Size(173, 30)
		CellStyle14.Border = Border14
		CellStyle14.Image = CType(resources.GetObject("CellStyle14.Image"), System.Drawing.Image)
		CellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell15.Style = CellStyle14
		Me.rowHeaderCell15.TabIndex = 26
		Me.rowHeaderCell15.Value = "TrackBarCell"
		'
		'trackBarCell1
		'
		Me.trackBarCell1.Location = New System.Drawing.Point(496, 180)
		Me.trackBarCell1.Name = "trackBarCell1"
		Me.trackBarCell1.Size = New System.Drawing.Size(150, 30)
		Me.trackBarCell1.TabIndex = 27
		Me.trackBarCell1.Value = 3
		'
		'rowHeaderCell16
		'
		Me.rowHeaderCell16.Location = New System.Drawing.Point(0, 210)
		Me.rowHeaderCell16.Name = "rowHeaderCell16"
		Me.rowHeaderCell16.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell16.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell16.ShowIndicator = False
		Me.rowHeaderCell16.ShowRowError = False
		Me.rowHeaderCell16.Size = New System.Drawing.Size(173, 30)
		CellStyle15.Border = Border15
		CellStyle15.Image = CType(resources.GetObject("CellStyle15.Image"), System.Drawing.Image)
		CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle15.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell16.Style = CellStyle15
		Me.rowHeaderCell16.TabIndex = 28
		Me.rowHeaderCell16.Value = "HeaderCell"
		'
		'headerCell1
		'
		Me.headerCell1.Location = New System.Drawing.Point(173, 210)
		Me.headerCell1.Name = "headerCell1"
		Me.headerCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.headerCell1.Size = New System.Drawing.Size(150, 30)
		Me.headerCell1.TabIndex = 29
		Me.headerCell1.Value = "Header"
		'
		'rowHeaderCell17
		'
		Me.rowHeaderCell17.Location = New System.Drawing.Point(323, 210)
		Me.rowHeaderCell17.Name = "rowHeaderCell17"
		Me.rowHeaderCell17.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell17.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell17.ShowIndicator = False
		Me.rowHeaderCell17.ShowRowError = False
		Me.rowHeaderCell17.Size = New System.Drawing.Size(173, 30)
		CellStyle16.Border = Border16
		CellStyle16.Image = CType(resources.GetObject("CellStyle16.Image"), System.Drawing.Image)
		CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle16.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell17.Style = CellStyle16
		Me.rowHeaderCell17.TabIndex = 30
		Me.rowHeaderCell17.ToolTipText = "CheckBoxCell"
		Me.rowHeaderCell17.Value = "CheckBoxCell"
		'
		'checkBoxCell1
		'
		Me.checkBoxCell1.Location = New System.Drawing.Point(496, 210)
		Me.checkBoxCell1.Name = "checkBoxCell1"
		Me.checkBoxCell1.Size = New System.Drawing.Size(150, 30)
		Me.checkBoxCell1.TabIndex = 31
		Me.checkBoxCell1.Text = "CheckBoxCell"
		'
		'rowHeaderCell18
		'
		Me.rowHeaderCell18.Location = New System.Drawing.Point(0, 240)
		Me.rowHeaderCell18.Name = "rowHeaderCell18"
		Me.rowHeaderCell18.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell18.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell18.ShowIndicator = False
		Me.rowHeaderCell18.ShowRowError = False
		Me.rowHeaderCell18.Size = New System.Drawing.Size(173, 30)
		CellStyle17.Border = Border17
		CellStyle17.Image = CType(resources.GetObject("CellStyle17.Image"), System.Drawing.Image)
		CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle17.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell18.Style = CellStyle17
		Me.rowHeaderCell18.TabIndex = 32
		Me.rowHeaderCell18.Value = "ProgressBarCell"
		'
		'progressBarCell1
		'
		Me.progressBarCell1.Location = New System.Drawing.Point(173, 240)
		Me.progressBarCell1.Name = "progressBarCell1"
		Me.progressBarCell1.Size = New System.Drawing.Size(150, 30)
		Me.progressBarCell1.TabIndex = 33
		Me.progressBarCell1.Value = 60
		'
		'rowHeaderCell19
		'
		Me.rowHeaderCell19.Location = New System.Drawing.Point(323, 240)
		Me.rowHeaderCell19.Name = "rowHeaderCell19"
		Me.rowHeaderCell19.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell19.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell19.ShowIndicator = False
		Me.rowHeaderCell19.ShowRowError = False
		Me.rowHeaderCell19.Size = New System.Drawing.Size(173, 60)
		CellStyle18.Border = Border18
		CellStyle18.Image = CType(resources.GetObject("CellStyle18.Image"), System.Drawing.Image)
		CellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle18.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell19.Style = CellStyle18
		Me.rowHeaderCell19.TabIndex = 34
		Me.rowHeaderCell19.Value = "RadioGroupCell"
		'
		'radioGroupCell1
		'
		Me.radioGroupCell1.Items.Add("Item1")
		Me.radioGroupCell1.Items.Add("Item2")
		Me.radioGroupCell1.Items.Add("Item3")
		Me.radioGroupCell1.Location = New System.Drawing.Point(496, 240)
		Me.radioGroupCell1.Name = "radioGroupCell1"
		Me.radioGroupCell1.Size = New System.Drawing.Size(150, 60)
		Me.radioGroupCell1.TabIndex = 35
		Me.radioGroupCell1.Value = 1
		'
		'rowHeaderCell20
		'
		Me.rowHeaderCell20.Location = New System.Drawing.Point(0, 270)
		Me.rowHeaderCell20.Name = "rowHeaderCell20"
		Me.rowHeaderCell20.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
		Me.rowHeaderCell20.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
		Me.rowHeaderCell20.ShowIndicator = False
		Me.rowHeaderCell20.ShowRowError = False
		Me.rowHeaderCell20.Size = New System.Drawing.Size(173, 30)
		CellStyle19.Border = Border19
		CellStyle19.Image = CType(resources.GetObject("CellStyle19.Image"), System.Drawing.Image)
		CellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle19.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
		Me.rowHeaderCell20.Style = CellStyle19
		Me.rowHeaderCell20.TabIndex = 36
		Me.rowHeaderCell20.Value = "PopupCell"
		'
		'popupCell1
		'
		Me.popupCell1.Location = New System.Drawing.Point(173, 270)
		Me.popupCell1.Name = "popupCell1"
		Me.popupCell1.Popup = Me.ColorDialog1
		Me.popupCell1.PopupValueMember = "Color"
		Me.popupCell1.Size = New System.Drawing.Size(150, 30)
		Me.popupCell1.TabIndex = 37
		Me.popupCell1.Value = System.Drawing.Color.Red
		'
		'CommonCellsTemplate
		'
		CellStyle20.BackColor = System.Drawing.SystemColors.Control
		CellStyle20.Border = Border20
		CellStyle20.DisabledBackColor = System.Drawing.SystemColors.Control
		CellStyle20.DisabledForeColor = System.Drawing.SystemColors.GrayText
		CellStyle20.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
		CellStyle20.Format = ""
		CellStyle20.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal
		CellStyle20.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.ForwardDiagonal
		CellStyle20.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		CellStyle20.ImeMode = System.Windows.Forms.ImeMode.NoControl
		CellStyle20.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Auto
		CellStyle20.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.AdjustToFontSize
		CellStyle20.Margin = New System.Windows.Forms.Padding(0)
		CellStyle20.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
		CellStyle20.Padding = New System.Windows.Forms.Padding(0)
		CellStyle20.PatternColor = System.Drawing.SystemColors.WindowText
		CellStyle20.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet
		CellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
		CellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		CellStyle20.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.AdjustToFontSize
		CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
		CellStyle20.TextAngle = 0.0!
		CellStyle20.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal
		CellStyle20.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
		CellStyle20.TextIndent = 0
		CellStyle20.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet
		CellStyle20.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet
		CellStyle20.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
		Me.RowsDefaultHeaderCellStyle = CellStyle20
		Me.Width = 646

	End Sub
	Friend WithEvents rowHeaderCell2 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
	Friend WithEvents rowHeaderCell3 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents richTextBoxCell1 As GrapeCity.Win.MultiRow.RichTextBoxCell
	Friend WithEvents rowHeaderCell4 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents labelCell1 As GrapeCity.Win.MultiRow.LabelCell
	Friend WithEvents rowHeaderCell5 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents linkLabelCell1 As GrapeCity.Win.MultiRow.LinkLabelCell
	Friend WithEvents rowHeaderCell6 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents buttonCell1 As GrapeCity.Win.MultiRow.ButtonCell
	Friend WithEvents rowHeaderCell7 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents maskedTextBoxCell1 As GrapeCity.Win.MultiRow.MaskedTextBoxCell
	Friend WithEvents rowHeaderCell8 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents comboBoxCell1 As GrapeCity.Win.MultiRow.ComboBoxCell
	Friend WithEvents rowHeaderCell9 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents imageCell1 As GrapeCity.Win.MultiRow.ImageCell
	Friend WithEvents rowHeaderCell10 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
	Friend WithEvents rowHeaderCell11 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents domainUpDownCell1 As GrapeCity.Win.MultiRow.DomainUpDownCell
	Friend WithEvents rowHeaderCell12 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents numericUpDownCell1 As GrapeCity.Win.MultiRow.NumericUpDownCell
	Friend WithEvents rowHeaderCell13 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents summaryCell1 As GrapeCity.Win.MultiRow.SummaryCell
	Friend WithEvents rowHeaderCell14 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents rowHeaderCell15 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents trackBarCell1 As GrapeCity.Win.MultiRow.TrackBarCell
	Friend WithEvents rowHeaderCell16 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
	Friend WithEvents rowHeaderCell17 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents checkBoxCell1 As GrapeCity.Win.MultiRow.CheckBoxCell
	Friend WithEvents rowHeaderCell18 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents progressBarCell1 As GrapeCity.Win.MultiRow.ProgressBarCell
	Friend WithEvents rowHeaderCell19 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents radioGroupCell1 As GrapeCity.Win.MultiRow.RadioGroupCell
	Friend WithEvents rowHeaderCell20 As GrapeCity.Win.MultiRow.RowHeaderCell
	Friend WithEvents popupCell1 As GrapeCity.Win.MultiRow.PopupCell
	Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
End Namespace
