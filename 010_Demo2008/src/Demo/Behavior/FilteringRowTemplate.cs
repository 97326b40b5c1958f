/*
 * Builds a MultiRow template with one data row and a 46-pixel column header section, where
 * captions fill the top 25 pixels and filtering cells the lower 21. Each header and filter cell
 * shares its data cell's x-offset and width. Each filter's FilteringCellIndex is the position of
 * its data cell in Row.Cells.
 */
using GrapeCity.Win.MultiRow;
using System.Drawing;
using System.Windows.Forms;
namespace Demo.Behavior
{
    internal class FilteringRowTemplate : Template
    {
        private ColumnHeaderSection columnHeaderSection1;
        private ColumnHeaderCell columnHeaderCell2;
        private FilteringTextBoxCell filteringTextBoxCell1;
        private CornerHeaderCell cornerHeaderCell1;
        private FilteringPRIComboBoxCell filteringComboBoxCell1;
        private FilteringCheckBoxCell filteringCheckBoxCell1;
        private FilteringDateTimeComboBoxCell filteringDateTimeComboBoxCell1;
        private RowHeaderCell rowHeaderCell1;
        private ColumnHeaderCell columnHeaderCell4;
        private ColumnHeaderCell columnHeaderCell3;
        private TextBoxCell textBoxCell1;
        private CheckBoxCell checkBoxCell1;
        private DateTimePickerCell dateTimePickerCell1;
        private NumericUpDownCell numericUpDownCell1;
        private ColumnHeaderCell columnHeaderCell1;
        public FilteringRowTemplate()
        {
            this.InitializeComponent();
        }
        /// <summary>
        /// Keep the Row.Cells.Add order intact. Filter indexes 1–4 map by position to the subject,
        /// importance, read and written-on cells. The template width of 588 equals the last
        /// column's offset of 388 plus its width of 200.
        /// </summary>
        private void InitializeComponent()
        {
            CellStyle cellStyle = new CellStyle();
            CellStyle cellStyle2 = new CellStyle();
            CellStyle cellStyle3 = new CellStyle();
            CellStyle cellStyle4 = new CellStyle();
            CellStyle cellStyle5 = new CellStyle();

            Border border = new Border();
            CellStyle cellStyle6 = new CellStyle();
            Border border2 = new Border();
            this.columnHeaderSection1 = new ColumnHeaderSection();
            this.cornerHeaderCell1 = new CornerHeaderCell();
            this.columnHeaderCell1 = new ColumnHeaderCell();
            this.columnHeaderCell2 = new ColumnHeaderCell();
            this.columnHeaderCell3 = new ColumnHeaderCell();
            this.columnHeaderCell4 = new ColumnHeaderCell();
            this.filteringTextBoxCell1 = new FilteringTextBoxCell();
            this.filteringComboBoxCell1 = new FilteringPRIComboBoxCell();
            this.filteringCheckBoxCell1 = new FilteringCheckBoxCell();
            this.filteringDateTimeComboBoxCell1 = new FilteringDateTimeComboBoxCell();
            this.rowHeaderCell1 = new RowHeaderCell();
            this.textBoxCell1 = new TextBoxCell();
            this.checkBoxCell1 = new CheckBoxCell();
            this.dateTimePickerCell1 = new DateTimePickerCell();
            this.numericUpDownCell1 = new NumericUpDownCell();

            base.Row.Cells.Add(this.rowHeaderCell1);
            base.Row.Cells.Add(this.textBoxCell1);
            base.Row.Cells.Add(this.numericUpDownCell1);
            base.Row.Cells.Add(this.checkBoxCell1);
            base.Row.Cells.Add(this.dateTimePickerCell1);
            base.Row.Height = 21;
            this.columnHeaderSection1.BackColor = Color.FromArgb(224, 224, 224);
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Cells.Add(this.filteringTextBoxCell1);
            this.columnHeaderSection1.Cells.Add(this.filteringComboBoxCell1);
            this.columnHeaderSection1.Cells.Add(this.filteringCheckBoxCell1);
            this.columnHeaderSection1.Cells.Add(this.filteringDateTimeComboBoxCell1);
            this.columnHeaderSection1.Height = 46;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            this.columnHeaderSection1.ReadOnly = false;
            this.columnHeaderSection1.Selectable = true;
            this.cornerHeaderCell1.Location = new Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new Size(49, 46);
            this.cornerHeaderCell1.TabIndex = 0;
            this.columnHeaderCell1.Location = new Point(49, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new Size(154, 25);
            cellStyle.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell1.Style = cellStyle;
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.Value = "Subject";
            this.columnHeaderCell2.Location = new Point(203, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new Size(85, 25);
            cellStyle2.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell2.Style = cellStyle2;
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.Value = "Importance";
            this.columnHeaderCell3.Location = new Point(288, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new Size(100, 25);
            cellStyle3.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell3.Style = cellStyle3;
            this.columnHeaderCell3.TabIndex = 3;
            this.columnHeaderCell3.Value = "Read";
            this.columnHeaderCell4.Location = new Point(388, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new Size(200, 25);
            cellStyle4.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell4.Style = cellStyle4;
            this.columnHeaderCell4.TabIndex = 4;
            this.columnHeaderCell4.Value = "WrittenOn";
            this.filteringTextBoxCell1.CustomComparisonOperator = null;
            this.filteringTextBoxCell1.FilteringCellIndex = 1;
            this.filteringTextBoxCell1.Location = new Point(49, 25);
            this.filteringTextBoxCell1.Name = "filteringTextBoxCell1";
            this.filteringTextBoxCell1.Size = new Size(154, 21);
            this.filteringTextBoxCell1.TabIndex = 5;
            this.filteringComboBoxCell1.FilteringCellIndex = 2;
            this.filteringComboBoxCell1.Items.AddRange(new object[]
            {
                "ShowAll",
                "0",
                "1",
                "2"
            });
            this.filteringComboBoxCell1.Location = new Point(203, 25);
            this.filteringComboBoxCell1.Name = "filteringComboBoxCell1";
            this.filteringComboBoxCell1.Size = new Size(85, 21);
            this.filteringComboBoxCell1.TabIndex = 6;
            this.filteringComboBoxCell1.Value = "ShowAll";
            this.filteringCheckBoxCell1.CheckAlign = ContentAlignment.MiddleCenter;
            this.filteringCheckBoxCell1.FilteringCellIndex = 3;
            this.filteringCheckBoxCell1.Location = new Point(288, 25);
            this.filteringCheckBoxCell1.Name = "filteringCheckBoxCell1";
            this.filteringCheckBoxCell1.Size = new Size(100, 21);
            this.filteringCheckBoxCell1.TabIndex = 7;
            this.filteringCheckBoxCell1.ThreeState = true;
            this.filteringDateTimeComboBoxCell1.FilteringCellIndex = 4;
            this.filteringDateTimeComboBoxCell1.Items.AddRange(new object[]
            {
                "ShowAll",
                "Before 2002-6-5",
                "2002-6-5 ～ 2002-6-15",
                "After 2002-6-15"
            });
            this.filteringDateTimeComboBoxCell1.Location = new Point(388, 25);
            this.filteringDateTimeComboBoxCell1.Name = "filteringDateTimeComboBoxCell1";
            this.filteringDateTimeComboBoxCell1.Size = new Size(200, 21);
            this.filteringDateTimeComboBoxCell1.TabIndex = 8;
            this.filteringDateTimeComboBoxCell1.Value = "ShowAll";
            this.rowHeaderCell1.Location = new Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new Size(49, 21);
            this.rowHeaderCell1.TabIndex = 0;
            this.rowHeaderCell1.ValueFormat = "%1%";
            this.textBoxCell1.DataField = "Subject";
            this.textBoxCell1.Location = new Point(49, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new Size(154, 21);
            this.textBoxCell1.TabIndex = 1;
            this.checkBoxCell1.CheckAlign = ContentAlignment.MiddleCenter;
            this.checkBoxCell1.DataField = "Read";
            this.checkBoxCell1.Location = new Point(288, 0);
            this.checkBoxCell1.Name = "checkBoxCell1";
            this.checkBoxCell1.Size = new Size(100, 21);
            this.checkBoxCell1.TabIndex = 3;
            this.dateTimePickerCell1.DataField = "WrittenOn";
            this.dateTimePickerCell1.Location = new Point(388, 0);
            this.dateTimePickerCell1.Name = "dateTimePickerCell1";
            this.dateTimePickerCell1.ShowDropDownButton = CellButtonVisibility.Auto;
            this.dateTimePickerCell1.Size = new Size(200, 21);
            this.dateTimePickerCell1.TabIndex = 4;
            this.numericUpDownCell1.DataField = "Importance";
            this.numericUpDownCell1.Location = new Point(203, 0);
            this.numericUpDownCell1.Maximum = 2m;
            this.numericUpDownCell1.Minimum = 0m;
            this.numericUpDownCell1.Name = "numericUpDownCell1";
            this.numericUpDownCell1.ShowSpinButton = CellButtonVisibility.Auto;
            this.numericUpDownCell1.Size = new Size(85, 21);
            this.numericUpDownCell1.TabIndex = 2;
            base.ColumnHeaders.AddRange(new ColumnHeaderSection[]
            {
                this.columnHeaderSection1
            });
            cellStyle5.BackColor = SystemColors.Control;
            cellStyle5.Border = border;
            cellStyle5.DisabledBackColor = SystemColors.Control;
            cellStyle5.DisabledForeColor = SystemColors.GrayText;
            cellStyle5.Font = new Font("Microsoft Sans Serif", 9f, FontStyle.Regular, GraphicsUnit.Point, 128);
            cellStyle5.ForeColor = SystemColors.WindowText;
            cellStyle5.Format = "";
            cellStyle5.GradientDirection = GradientDirection.LeftRight;
            cellStyle5.GradientStyle = GradientStyle.Linear;
            cellStyle5.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            cellStyle5.ImeMode = ImeMode.NoControl;
            cellStyle5.ImeSentenceMode = ImeSentenceMode.NoControl;
            cellStyle5.LineAdjustment = LineAdjustment.Ceiling;
            cellStyle5.Margin = new Padding(0);
            cellStyle5.Multiline = MultiRowTriState.True;
            cellStyle5.Padding = new Padding(0);
            cellStyle5.PatternColor = SystemColors.WindowText;
            cellStyle5.PatternStyle = MultiRowHatchStyle.None;
            cellStyle5.SelectionBackColor = SystemColors.Highlight;
            cellStyle5.SelectionForeColor = SystemColors.HighlightText;
            cellStyle5.TextAdjustment = TextAdjustment.Ceiling;
            cellStyle5.TextAlign = MultiRowContentAlignment.MiddleLeft;
            cellStyle5.TextAngle = 0f;
            cellStyle5.TextEffect = TextEffect.Flat;
            cellStyle5.TextImageRelation = MultiRowTextImageRelation.Overlay;
            cellStyle5.TextIndent = 0;
            cellStyle5.TextVertical = MultiRowTriState.False;
            cellStyle5.UseCompatibleTextRendering = MultiRowTriState.False;
            cellStyle5.WordWrap = MultiRowTriState.True;
            base.ColumnHeadersDefaultHeaderCellStyle = cellStyle5;
            cellStyle6.BackColor = SystemColors.Control;
            cellStyle6.Border = border2;
            cellStyle6.DisabledBackColor = SystemColors.Control;
            cellStyle6.DisabledForeColor = SystemColors.GrayText;
            cellStyle6.Font = new Font("Microsoft Sans Serif", 9f, FontStyle.Regular, GraphicsUnit.Point, 128);
            cellStyle6.ForeColor = SystemColors.WindowText;
            cellStyle6.Format = "";
            cellStyle6.GradientDirection = GradientDirection.LeftRight;
            cellStyle6.GradientStyle = GradientStyle.Linear;
            cellStyle6.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            cellStyle6.ImeMode = ImeMode.NoControl;
            cellStyle6.ImeSentenceMode = ImeSentenceMode.NoControl;
            cellStyle6.LineAdjustment = LineAdjustment.Ceiling;
            cellStyle6.Margin = new Padding(0);
            cellStyle6.Multiline = MultiRowTriState.True;
            cellStyle6.Padding = new Padding(0);
            cellStyle6.PatternColor = SystemColors.WindowText;
            cellStyle6.PatternStyle = MultiRowHatchStyle.None;
            cellStyle6.SelectionBackColor = SystemColors.Highlight;
            cellStyle6.SelectionForeColor = SystemColors.HighlightText;
            cellStyle6.TextAdjustment = TextAdjustment.Ceiling;
            cellStyle6.TextAlign = MultiRowContentAlignment.MiddleLeft;
            cellStyle6.TextAngle = 0f;
            cellStyle6.TextEffect = TextEffect.Flat;
            cellStyle6.TextImageRelation = MultiRowTextImageRelation.Overlay;
            cellStyle6.TextIndent = 0;
            cellStyle6.TextVertical = MultiRowTriState.False;
            cellStyle6.UseCompatibleTextRendering = MultiRowTriState.False;
            cellStyle6.WordWrap = MultiRowTriState.True;
            base.RowsDefaultHeaderCellStyle = cellStyle6;
            base.Width = 588;
        }
    }
}
