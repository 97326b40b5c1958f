/*
 * Builds a MultiRow template whose single 300-pixel row shows one instance of each common cell
 * type, each beside a captioned row header cell. InitializeComponent creates every cell and adds
 * them to Row in header-then-value pairs. It then positions and fills them, loading images and
 * rich text from the class resources. Cells form two columns in bands 30 pixels apart: headers at
 * x 0 and 323, value cells at x 173 and 496, which gives the 646 width.
 */
#region Using Directives

using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

using GrapeCity.Win.MultiRow;

#endregion

namespace Demo.Cells
{
    /// <summary>
    /// セルテンプレート
    /// </summary>
    [System.ComponentModel.ToolboxItem(true)]
    public sealed class CommonCellsTemplate : Template
    {
        /// <summary>
        /// 初期化
        /// </summary>
        public CommonCellsTemplate()
        {
            // Must run here so the row, the column header and the default header style exist
            // before the template is used.
            this.InitializeComponent();
        }

        #region Dispose

        /// <summary>
        /// 使用されているリソースに後処理を実行します。
        /// </summary>
        /// <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
        protected override void Dispose(bool disposing)
        {
            // Disposes the designer container only on an explicit dispose, and only if it was
            // created; the base call runs either way.
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// デザイナサポートに必要なメソッドです。
        /// このメソッドの内容をコード エディタで変更しないでください。
        /// </summary>
        private void InitializeComponent()
        {
            this.labelCell21 = new LabelCell();
            this.buttonCell1 = new ButtonCell();
            this.checkBoxCell1 = new CheckBoxCell();
            this.comboBoxCell1 = new ComboBoxCell();
            this.dateTimePickerCell1 = new DateTimePickerCell();
            this.domainUpDownCell1 = new DomainUpDownCell();
            this.headerCell1 = new HeaderCell();
            this.imageCell1 = new ImageCell();
            this.labelCell1 = new LabelCell();
            this.linkLabelCell1 = new LinkLabelCell();
            this.maskedTextBoxCell1 = new MaskedTextBoxCell();
            this.numericUpDownCell1 = new NumericUpDownCell();
            this.popupCell1 = new PopupCell();
            this.colorDialog1 = new ColorDialog();
            this.progressBarCell1 = new ProgressBarCell();
            this.radioGroupCell1 = new RadioGroupCell();
            this.richTextBoxCell1 = new RichTextBoxCell();
            this.rowHeaderCell1 = new RowHeaderCell();
            this.summaryCell1 = new SummaryCell();
            this.textBoxCell1 = new TextBoxCell();
            this.trackBarCell1 = new TrackBarCell();

            // RowHeader
            this.rowHeaderCell2 = new RowHeaderCell();
            this.rowHeaderCell3 = new RowHeaderCell();
            this.rowHeaderCell6 = new RowHeaderCell();
            this.rowHeaderCell8 = new RowHeaderCell();
            this.rowHeaderCell10 = new RowHeaderCell();
            this.rowHeaderCell17 = new RowHeaderCell();
            this.rowHeaderCell14 = new RowHeaderCell();
            this.rowHeaderCell18 = new RowHeaderCell();
            this.rowHeaderCell16 = new RowHeaderCell();
            this.rowHeaderCell20 = new RowHeaderCell();

            this.rowHeaderCell4 = new RowHeaderCell();
            this.rowHeaderCell5 = new RowHeaderCell();
            this.rowHeaderCell7 = new RowHeaderCell();
            this.rowHeaderCell12 = new RowHeaderCell();
            this.rowHeaderCell9 = new RowHeaderCell();
            this.rowHeaderCell11 = new RowHeaderCell();
            this.rowHeaderCell13 = new RowHeaderCell();
            this.rowHeaderCell15 = new RowHeaderCell();
            this.rowHeaderCell19 = new RowHeaderCell();

            this.Row.Cells.Add(this.rowHeaderCell2);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.rowHeaderCell3);
            this.Row.Cells.Add(this.richTextBoxCell1);
            this.Row.Cells.Add(this.rowHeaderCell4);
            this.Row.Cells.Add(this.labelCell1);
            this.Row.Cells.Add(this.rowHeaderCell5);
            this.Row.Cells.Add(this.linkLabelCell1);
            this.Row.Cells.Add(this.rowHeaderCell6);
            this.Row.Cells.Add(this.buttonCell1);
            this.Row.Cells.Add(this.rowHeaderCell7);
            this.Row.Cells.Add(this.maskedTextBoxCell1);
            this.Row.Cells.Add(this.rowHeaderCell8);
            this.Row.Cells.Add(this.comboBoxCell1);
            this.Row.Cells.Add(this.rowHeaderCell9);
            this.Row.Cells.Add(this.imageCell1);
            this.Row.Cells.Add(this.rowHeaderCell10);
            this.Row.Cells.Add(this.dateTimePickerCell1);
            this.Row.Cells.Add(this.rowHeaderCell11);
            this.Row.Cells.Add(this.domainUpDownCell1);
            this.Row.Cells.Add(this.rowHeaderCell12);
            this.Row.Cells.Add(this.numericUpDownCell1);
            this.Row.Cells.Add(this.rowHeaderCell13);
            this.Row.Cells.Add(this.summaryCell1);
            this.Row.Cells.Add(this.rowHeaderCell14);
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.rowHeaderCell15);
            this.Row.Cells.Add(this.trackBarCell1);
            this.Row.Cells.Add(this.rowHeaderCell16);
            this.Row.Cells.Add(this.headerCell1);
            this.Row.Cells.Add(this.rowHeaderCell17);
            this.Row.Cells.Add(this.checkBoxCell1);
            this.Row.Cells.Add(this.rowHeaderCell18);
            this.Row.Cells.Add(this.progressBarCell1);
            this.Row.Cells.Add(this.rowHeaderCell19);
            this.Row.Cells.Add(this.radioGroupCell1);
            this.Row.Cells.Add(this.rowHeaderCell20);
            this.Row.Cells.Add(this.popupCell1);
            this.Row.Height = 300;


            // labelCell21
            this.labelCell21.Location = new System.Drawing.Point(192, 9);
            this.labelCell21.Name = "labelCell21";
            this.labelCell21.Size = new System.Drawing.Size(173, 24);

            CellStyle cellStyle = new CellStyle();
            Border border = new Border();
            cellStyle.Border = border;
            cellStyle.Font = new Font("MS UI Gothic", 18F, FontStyle.Bold);
            this.labelCell21.Style = cellStyle;
            this.labelCell21.TabIndex = 0;
            this.labelCell21.Value = "Common Cells";

            ColumnHeaderSection columnHeaderSection1 = new ColumnHeaderSection();
            columnHeaderSection1.Cells.Add(this.labelCell21);
            columnHeaderSection1.Height = this.labelCell21.Location.Y + this.labelCell21.Size.Height;
            this.ColumnHeaders.Add(columnHeaderSection1);

            // buttonCell1
            this.buttonCell1.Location = new System.Drawing.Point(173, 60);
            this.buttonCell1.Name = "buttonCell1";
            this.buttonCell1.Size = new System.Drawing.Size(150, 30);
            this.buttonCell1.TabIndex = 9;
            this.buttonCell1.Value = "ButtonCell";

            // checkBoxCell1
            this.checkBoxCell1.Location = new System.Drawing.Point(496, 210);
            this.checkBoxCell1.Name = "checkBoxCell1";
            this.checkBoxCell1.Size = new System.Drawing.Size(150, 30);
            this.checkBoxCell1.TabIndex = 31;
            this.checkBoxCell1.Text = "CheckBoxCell";

            // comboBoxCell1
            this.comboBoxCell1.DropDownStyle = MultiRowComboBoxStyle.DropDown;
            this.comboBoxCell1.Items.AddRange(new object[] {
            "CombinationsItem1",
            "CombinationsItem2",
            "CombinationsItem3",
            "CombinationsItem4"});
            this.comboBoxCell1.Location = new System.Drawing.Point(173, 90);
            this.comboBoxCell1.Name = "comboBoxCell1";
            this.comboBoxCell1.Size = new System.Drawing.Size(150, 30);
            this.comboBoxCell1.TabIndex = 13;
            this.comboBoxCell1.Value = "ComboBoxCell";

            // dateTimePickerCell1
            this.dateTimePickerCell1.Location = new System.Drawing.Point(173, 120);
            this.dateTimePickerCell1.Name = "dateTimePickerCell1";
            this.dateTimePickerCell1.Size = new System.Drawing.Size(150, 30);
            this.dateTimePickerCell1.TabIndex = 17;
            this.dateTimePickerCell1.Value = new System.DateTime(2009, 6, 17, 0, 0, 0, 0);

            // domainUpDownCell1
            this.domainUpDownCell1.Items.AddRange(new object[] {
            "Item1",
            "Item2",
            "Item3",
            "Item4",
            "Item5"});
            this.domainUpDownCell1.Location = new System.Drawing.Point(496, 120);
            this.domainUpDownCell1.Name = "domainUpDownCell1";
            this.domainUpDownCell1.Size = new System.Drawing.Size(150, 30);
            this.domainUpDownCell1.TabIndex = 19;
            this.domainUpDownCell1.Value = "DomainUpDownCell";

            // headerCell1
            this.headerCell1.Location = new System.Drawing.Point(173, 210);
            this.headerCell1.Name = "headerCell1";
            this.headerCell1.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.headerCell1.Size = new System.Drawing.Size(150, 30);
            this.headerCell1.TabIndex = 29;
            this.headerCell1.Value = "Header";

            // imageCell1
            this.imageCell1.Location = new System.Drawing.Point(496, 90);
            this.imageCell1.Name = "imageCell1";
            this.imageCell1.Size = new System.Drawing.Size(150, 30);
            this.imageCell1.TabIndex = 15;
            this.imageCell1.Value = new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("imageCell1.Value");

            // labelCell1
            this.labelCell1.Location = new System.Drawing.Point(173, 30);
            this.labelCell1.Name = "labelCell1";
            this.labelCell1.Size = new System.Drawing.Size(150, 30);
            this.labelCell1.TabIndex = 5;
            this.labelCell1.Value = "LabelCell";

            // linkLabelCell1
            this.linkLabelCell1.Location = new System.Drawing.Point(496, 30);
            this.linkLabelCell1.Name = "linkLabelCell1";
            this.linkLabelCell1.Size = new System.Drawing.Size(150, 30);
            this.linkLabelCell1.TabIndex = 7;
            this.linkLabelCell1.Value = "LinkLabelCell";

            // maskedTextBoxCell1
            this.maskedTextBoxCell1.Location = new System.Drawing.Point(496, 60);
            this.maskedTextBoxCell1.Mask = "000-0000";
            this.maskedTextBoxCell1.Name = "maskedTextBoxCell1";
            this.maskedTextBoxCell1.Size = new System.Drawing.Size(150, 30);
            this.maskedTextBoxCell1.TabIndex = 11;

            // numericUpDownCell1
            this.numericUpDownCell1.Location = new System.Drawing.Point(173, 150);
            this.numericUpDownCell1.Name = "numericUpDownCell1";
            this.numericUpDownCell1.Size = new System.Drawing.Size(150, 30);
            this.numericUpDownCell1.TabIndex = 21;
            this.numericUpDownCell1.Value = new decimal(new int[] {
            100,
            0,
            0,
            0});

            // popupCell1
            this.popupCell1.Location = new System.Drawing.Point(173, 270);
            this.popupCell1.Name = "popupCell1";
            this.popupCell1.Popup = this.colorDialog1;
            this.popupCell1.PopupValueMember = "Color";
            this.popupCell1.Size = new System.Drawing.Size(150, 30);
            this.popupCell1.TabIndex = 37;
            this.popupCell1.Value = Color.Red;

            // progressBarCell1
            this.progressBarCell1.Location = new System.Drawing.Point(173, 240);
            this.progressBarCell1.Name = "progressBarCell1";
            this.progressBarCell1.Size = new System.Drawing.Size(150, 30);
            this.progressBarCell1.TabIndex = 33;
            this.progressBarCell1.Value = 60;

            // radioGroupCell1
            this.radioGroupCell1.Items.Add("Item1");
            this.radioGroupCell1.Items.Add("Item2");
            this.radioGroupCell1.Items.Add("Item3");
            this.radioGroupCell1.Location = new System.Drawing.Point(496, 240);
            this.radioGroupCell1.Name = "radioGroupCell1";
            this.radioGroupCell1.Size = new System.Drawing.Size(150, 60);
            this.radioGroupCell1.TabIndex = 35;
            this.radioGroupCell1.Value = 1;

            // richTextBoxCell1
            this.richTextBoxCell1.Location = new System.Drawing.Point(496, 0);
            this.richTextBoxCell1.Name = "richTextBoxCell1";
            this.richTextBoxCell1.Size = new System.Drawing.Size(150, 30);
            this.richTextBoxCell1.TabIndex = 3;
            this.richTextBoxCell1.Value = ((object)(String)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetString("richTextBoxCell1.Value"));

            // rowHeaderCell1
            this.rowHeaderCell1.Location = new System.Drawing.Point(173, 180);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell1.Size = new System.Drawing.Size(150, 30);
            this.rowHeaderCell1.TabIndex = 25;
            this.rowHeaderCell1.Value = "RowHeaderCell";

            // summaryCell1
            this.summaryCell1.Calculation = new Expression() { ExpressionString = "= (numericUpDownCell1 * 2) + 100" };
            this.summaryCell1.Location = new System.Drawing.Point(496, 150);
            this.summaryCell1.Name = "summaryCell1";
            this.summaryCell1.Size = new System.Drawing.Size(150, 30);
            this.summaryCell1.TabIndex = 23;
            this.summaryCell1.ToolTipText = "= (numericUpDownCell1 * 2) + 100";

            // textBoxCell1
            this.textBoxCell1.Location = new System.Drawing.Point(173, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(150, 30);
            this.textBoxCell1.TabIndex = 1;
            this.textBoxCell1.Value = "TextBoxCell";

            // trackBarCell1
            this.trackBarCell1.Location = new System.Drawing.Point(496, 180);
            this.trackBarCell1.Name = "trackBarCell1";
            this.trackBarCell1.Size = new System.Drawing.Size(150, 30);
            this.trackBarCell1.TabIndex = 27;
            this.trackBarCell1.Value = 3;

            // rowHeaderCell2
            this.rowHeaderCell2.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell2.Name = "rowHeaderCell2";
            this.rowHeaderCell2.ResizeMode = ResizeMode.None;
            this.rowHeaderCell2.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell2.ShowIndicator = false;
            this.rowHeaderCell2.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell2.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle1.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell2.TabIndex = 0;
            this.rowHeaderCell2.UseVisualStyleBackColor = false;
            this.rowHeaderCell2.Value = "TextBoxCell";

            // rowHeaderCell3
            this.rowHeaderCell3.Location = new System.Drawing.Point(323, 0);
            this.rowHeaderCell3.Name = "rowHeaderCell3";
            this.rowHeaderCell3.ResizeMode = ResizeMode.None;
            this.rowHeaderCell3.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell3.ShowIndicator = false;
            this.rowHeaderCell3.ShowRowError = false;
            this.rowHeaderCell3.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell3.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle2.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell3.TabIndex = 2;
            this.rowHeaderCell3.Value = "RichTextBoxCell";

            // rowHeaderCell6
            this.rowHeaderCell6.Location = new System.Drawing.Point(0, 60);
            this.rowHeaderCell6.Name = "rowHeaderCell6";
            this.rowHeaderCell6.ResizeMode = ResizeMode.None;
            this.rowHeaderCell6.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell6.ShowIndicator = false;
            this.rowHeaderCell6.ShowRowError = false;
            this.rowHeaderCell6.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell6.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle5.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell6.TabIndex = 8;
            this.rowHeaderCell6.Value = "ButtonCell";

            // rowHeaderCell8
            this.rowHeaderCell8.Location = new System.Drawing.Point(0, 90);
            this.rowHeaderCell8.Name = "rowHeaderCell8";
            this.rowHeaderCell8.ResizeMode = ResizeMode.None;
            this.rowHeaderCell8.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell8.ShowIndicator = false;
            this.rowHeaderCell8.ShowRowError = false;
            this.rowHeaderCell8.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell8.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle7.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell8.TabIndex = 12;
            this.rowHeaderCell8.Value = "ComboBoxCell";

            // rowHeaderCell10
            this.rowHeaderCell10.Location = new System.Drawing.Point(0, 120);
            this.rowHeaderCell10.Name = "rowHeaderCell10";
            this.rowHeaderCell10.ResizeMode = ResizeMode.None;
            this.rowHeaderCell10.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell10.ShowIndicator = false;
            this.rowHeaderCell10.ShowRowError = false;
            this.rowHeaderCell10.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell10.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle9.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell10.TabIndex = 16;
            this.rowHeaderCell10.ToolTipText = "DataTimePickerCell";
            this.rowHeaderCell10.Value = "DateTimePickerCell";

            // rowHeaderCell17
            this.rowHeaderCell17.Location = new System.Drawing.Point(323, 210);
            this.rowHeaderCell17.Name = "rowHeaderCell17";
            this.rowHeaderCell17.ResizeMode = ResizeMode.None;
            this.rowHeaderCell17.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell17.ShowIndicator = false;
            this.rowHeaderCell17.ShowRowError = false;
            this.rowHeaderCell17.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell17.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle16.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell17.TabIndex = 30;
            this.rowHeaderCell17.ToolTipText = "CheckBoxCell";
            this.rowHeaderCell17.Value = "CheckBoxCell";

            // rowHeaderCell14
            this.rowHeaderCell14.Location = new System.Drawing.Point(0, 180);
            this.rowHeaderCell14.Name = "rowHeaderCell14";
            this.rowHeaderCell14.ResizeMode = ResizeMode.None;
            this.rowHeaderCell14.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell14.ShowIndicator = false;
            this.rowHeaderCell14.ShowRowError = false;
            this.rowHeaderCell14.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell14.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle13.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell14.TabIndex = 24;
            this.rowHeaderCell14.Value = "RowHeaderCell";

            // rowHeaderCell18
            this.rowHeaderCell18.Location = new System.Drawing.Point(0, 240);
            this.rowHeaderCell18.Name = "rowHeaderCell18";
            this.rowHeaderCell18.ResizeMode = ResizeMode.None;
            this.rowHeaderCell18.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell18.ShowIndicator = false;
            this.rowHeaderCell18.ShowRowError = false;
            this.rowHeaderCell18.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell18.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle17.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell18.TabIndex = 32;
            this.rowHeaderCell18.Value = "ProgressBarCell";

            // rowHeaderCell16
            this.rowHeaderCell16.Location = new System.Drawing.Point(0, 210);
            this.rowHeaderCell16.Name = "rowHeaderCell16";
            this.rowHeaderCell16.ResizeMode = ResizeMode.None;
            this.rowHeaderCell16.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell16.ShowIndicator = false;
            this.rowHeaderCell16.ShowRowError = false;
            this.rowHeaderCell16.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell16.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle15.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell16.TabIndex = 28;
            this.rowHeaderCell16.Value = "HeaderCell";

            // rowHeaderCell20
            this.rowHeaderCell20.Location = new System.Drawing.Point(0, 270);
            this.rowHeaderCell20.Name = "rowHeaderCell20";
            this.rowHeaderCell20.ResizeMode = ResizeMode.None;
            this.rowHeaderCell20.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell20.ShowIndicator = false;
            this.rowHeaderCell20.ShowRowError = false;
            this.rowHeaderCell20.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell20.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle19.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell20.TabIndex = 36;
            this.rowHeaderCell20.Value = "PopupCell";

            // rowHeaderCell4
            this.rowHeaderCell4.Location = new System.Drawing.Point(0, 30);
            this.rowHeaderCell4.Name = "rowHeaderCell4";
            this.rowHeaderCell4.ResizeMode = ResizeMode.None;
            this.rowHeaderCell4.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell4.ShowIndicator = false;
            this.rowHeaderCell4.ShowRowError = false;
            this.rowHeaderCell4.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell4.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle3.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell4.TabIndex = 4;
            this.rowHeaderCell4.Value = "LabelCell";

            // rowHeaderCell5
            this.rowHeaderCell5.Location = new System.Drawing.Point(323, 30);
            this.rowHeaderCell5.Name = "rowHeaderCell5";
            this.rowHeaderCell5.ResizeMode = ResizeMode.None;
            this.rowHeaderCell5.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell5.ShowIndicator = false;
            this.rowHeaderCell5.ShowRowError = false;
            this.rowHeaderCell5.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell5.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle4.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell5.TabIndex = 6;
            this.rowHeaderCell5.Value = "LinkLabelCell";

            // rowHeaderCell7
            this.rowHeaderCell7.Location = new System.Drawing.Point(323, 60);
            this.rowHeaderCell7.Name = "rowHeaderCell7";
            this.rowHeaderCell7.ResizeMode = ResizeMode.None;
            this.rowHeaderCell7.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell7.ShowIndicator = false;
            this.rowHeaderCell7.ShowRowError = false;
            this.rowHeaderCell7.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell7.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle6.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell7.TabIndex = 10;
            this.rowHeaderCell7.Value = "MaskCell";

            // rowHeaderCell12
            this.rowHeaderCell12.Location = new System.Drawing.Point(0, 150);
            this.rowHeaderCell12.Name = "rowHeaderCell12";
            this.rowHeaderCell12.ResizeMode = ResizeMode.None;
            this.rowHeaderCell12.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell12.ShowIndicator = false;
            this.rowHeaderCell12.ShowRowError = false;
            this.rowHeaderCell12.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell12.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle11.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell12.TabIndex = 20;
            this.rowHeaderCell12.Value = "NumericUpDownCell";

            // rowHeaderCell9
            this.rowHeaderCell9.Location = new System.Drawing.Point(323, 90);
            this.rowHeaderCell9.Name = "rowHeaderCell9";
            this.rowHeaderCell9.ResizeMode = ResizeMode.None;
            this.rowHeaderCell9.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell9.ShowIndicator = false;
            this.rowHeaderCell9.ShowRowError = false;
            this.rowHeaderCell9.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell9.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle8.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell9.TabIndex = 14;
            this.rowHeaderCell9.Value = "ImageCell";

            // rowHeaderCell11
            this.rowHeaderCell11.Location = new System.Drawing.Point(323, 120);
            this.rowHeaderCell11.Name = "rowHeaderCell11";
            this.rowHeaderCell11.ResizeMode = ResizeMode.None;
            this.rowHeaderCell11.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell11.ShowIndicator = false;
            this.rowHeaderCell11.ShowRowError = false;
            this.rowHeaderCell11.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell11.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle10.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell11.TabIndex = 18;
            this.rowHeaderCell11.Value = "DomainUpDownCell";

            // rowHeaderCell13
            this.rowHeaderCell13.Location = new System.Drawing.Point(323, 150);
            this.rowHeaderCell13.Name = "rowHeaderCell13";
            this.rowHeaderCell13.ResizeMode = ResizeMode.None;
            this.rowHeaderCell13.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell13.ShowIndicator = false;
            this.rowHeaderCell13.ShowRowError = false;
            this.rowHeaderCell13.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell13.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle12.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell13.TabIndex = 22;
            this.rowHeaderCell13.Value = "SummaryCell";

            // rowHeaderCell15
            this.rowHeaderCell15.Location = new System.Drawing.Point(323, 180);
            this.rowHeaderCell15.Name = "rowHeaderCell15";
            this.rowHeaderCell15.ResizeMode = ResizeMode.None;
            this.rowHeaderCell15.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell15.ShowIndicator = false;
            this.rowHeaderCell15.ShowRowError = false;
            this.rowHeaderCell15.Size = new System.Drawing.Size(173, 30);
            this.rowHeaderCell15.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle14.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell15.TabIndex = 26;
            this.rowHeaderCell15.Value = "TrackBarCell";

            // rowHeaderCell19
            this.rowHeaderCell19.Location = new System.Drawing.Point(323, 240);
            this.rowHeaderCell19.Name = "rowHeaderCell19";
            this.rowHeaderCell19.ResizeMode = ResizeMode.None;
            this.rowHeaderCell19.SelectionMode = MultiRowSelectionMode.CellSelect;
            this.rowHeaderCell19.ShowIndicator = false;
            this.rowHeaderCell19.ShowRowError = false;
            this.rowHeaderCell19.Size = new System.Drawing.Size(173, 60);
            this.rowHeaderCell19.Style = new CellStyle() { Border = new Border(), Image = (Image)new ComponentResourceManager(typeof(CommonCellsTemplate)).GetObject("cellStyle18.Image"), ImeMode = ImeMode.Off, TextImageRelation = MultiRowTextImageRelation.ImageBeforeText };
            this.rowHeaderCell19.TabIndex = 34;
            this.rowHeaderCell19.Value = "RadioGroupCell";

            CellStyle rowHeaderCell1Style = new CellStyle();
            rowHeaderCell1Style.BackColor = SystemColors.Control;
            rowHeaderCell1Style.Border = new Border();
            rowHeaderCell1Style.DisabledBackColor = SystemColors.Control;
            rowHeaderCell1Style.DisabledForeColor = SystemColors.GrayText;
            rowHeaderCell1Style.Font = new Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, ((Byte)(128)));
            rowHeaderCell1Style.ForeColor = SystemColors.WindowText;
            rowHeaderCell1Style.Format = "";
            rowHeaderCell1Style.GradientDirection = GradientDirection.RightToLeft;
            rowHeaderCell1Style.GradientStyle = GradientStyle.Horizontal;
            rowHeaderCell1Style.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            rowHeaderCell1Style.ImeMode = ImeMode.NoControl;
            rowHeaderCell1Style.ImeSentenceMode = ImeSentenceMode.NoConversion;
            rowHeaderCell1Style.LineAdjustment = LineAdjustment.Client;
            rowHeaderCell1Style.Margin = new Padding(0);
            rowHeaderCell1Style.Multiline = MultiRowTriState.True;
            rowHeaderCell1Style.Padding = new Padding(0);
            rowHeaderCell1Style.PatternColor = SystemColors.WindowText;
            rowHeaderCell1Style.PatternStyle = MultiRowHatchStyle.None;
            rowHeaderCell1Style.SelectionBackColor = SystemColors.Highlight;
            rowHeaderCell1Style.SelectionForeColor = SystemColors.HighlightText;
            rowHeaderCell1Style.TextAdjustment = TextAdjustment.Client;
            rowHeaderCell1Style.TextAlign = MultiRowContentAlignment.MiddleLeft;
            rowHeaderCell1Style.TextAngle = 0F;
            rowHeaderCell1Style.TextEffect = TextEffect.Text;
            rowHeaderCell1Style.TextImageRelation = MultiRowTextImageRelation.Overlay;
            rowHeaderCell1Style.TextIndent = 0;
            rowHeaderCell1Style.TextVertical = MultiRowTriState.Inherit;
            rowHeaderCell1Style.UseCompatibleTextRendering = MultiRowTriState.Inherit;
            rowHeaderCell1Style.WordWrap = MultiRowTriState.True;

            this.RowsDefaultHeaderCellStyle = rowHeaderCell1Style;
            this.Width = 646;
        }

        /// <summary>
        /// 必要なデザイナ変数です。
        /// </summary>
        private IContainer components;

        #endregion

        #region Common

        private ButtonCell buttonCell1;
        private CheckBoxCell checkBoxCell1;
        private ComboBoxCell comboBoxCell1;
        private DateTimePickerCell dateTimePickerCell1;
        private DomainUpDownCell domainUpDownCell1;
        private HeaderCell headerCell1;
        private ImageCell imageCell1;
        private LabelCell labelCell1;
        private LinkLabelCell linkLabelCell1;
        private MaskedTextBoxCell maskedTextBoxCell1;
        private NumericUpDownCell numericUpDownCell1;
        private PopupCell popupCell1;
        private ProgressBarCell progressBarCell1;
        private RadioGroupCell radioGroupCell1;
        private RichTextBoxCell richTextBoxCell1;
        private RowHeaderCell rowHeaderCell1;
        /// <summary>
        /// Its expression doubles numericUpDownCell1 and adds 100, so the starting value of 100
        /// shows 300.
        /// </summary>
        private SummaryCell summaryCell1;
        private TextBoxCell textBoxCell1;
        private TrackBarCell trackBarCell1;
        
        /// <summary>
        /// Title in the column header section, whose height is the label's top plus its height: 9 +
        /// 24 = 33.
        /// </summary>
        private LabelCell labelCell21;
        /// <summary>
        /// Serves as the popup of popupCell1, which takes its value from the dialog's Color member.
        /// </summary>
        private ColorDialog colorDialog1;

        private RowHeaderCell rowHeaderCell2;
        private RowHeaderCell rowHeaderCell3;
        private RowHeaderCell rowHeaderCell4;
        private RowHeaderCell rowHeaderCell6;
        private RowHeaderCell rowHeaderCell8;
        private RowHeaderCell rowHeaderCell10;
        private RowHeaderCell rowHeaderCell17;
        private RowHeaderCell rowHeaderCell14;
        private RowHeaderCell rowHeaderCell18;
        private RowHeaderCell rowHeaderCell16;
        private RowHeaderCell rowHeaderCell20;
        private RowHeaderCell rowHeaderCell5;
        private RowHeaderCell rowHeaderCell7;
        private RowHeaderCell rowHeaderCell12;
        private RowHeaderCell rowHeaderCell9;
        private RowHeaderCell rowHeaderCell11;
        private RowHeaderCell rowHeaderCell13;
        private RowHeaderCell rowHeaderCell15;
        private RowHeaderCell rowHeaderCell19;

        #endregion
    }
}
