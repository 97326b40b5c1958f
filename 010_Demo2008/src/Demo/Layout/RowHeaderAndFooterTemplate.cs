/*
 * Defines a MultiRow grid template for a message list. Each record is one 21-pixel row: a 50-pixel
 * row header followed by ten cells bound to the fields Sender through Importance. A 25-pixel
 * column header section above the row holds a corner cell and ten centred captions. The
 * constructor builds all of this through InitializeComponent.
 */
using GrapeCity.Win.MultiRow;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Demo.Layout
{
    [ToolboxItem(true)]
    public sealed class RowHeaderAndFooterTemplate : Template
    {
        private System.ComponentModel.IContainer components;
        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell7;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell8;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell6;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell9;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell10;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell11;
        private GrapeCity.Win.MultiRow.NumericUpDownCell numericUpDownCell2;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell2;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell3;
        private GrapeCity.Win.MultiRow.NumericUpDownCell numericUpDownCell3;
        private GrapeCity.Win.MultiRow.NumericUpDownCell numericUpDownCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell1;

        public RowHeaderAndFooterTemplate()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            // The container is released only on explicit disposal, and base disposal runs in
            // either case.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Each header caption shares its x position and width with the row cell beneath it, so
        /// columns stay aligned. For example, Subject starts at 290 with width 99 and ends at 389,
        /// where ReceivedTime begins. The template width of 929 equals the last column's start of
        /// 849 plus its width of 80.
        /// </summary>
        private void InitializeComponent()
        {
            this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell3 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell4 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell6 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell7 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell8 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell9 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell11 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell10 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.textBoxCell1 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.numericUpDownCell2 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.numericUpDownCell3 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.numericUpDownCell1 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.dateTimePickerCell2 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.dateTimePickerCell3 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.textBoxCell2 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell3 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell4 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.dateTimePickerCell1 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.textBoxCell3);
            this.Row.Cells.Add(this.textBoxCell4);
            this.Row.Cells.Add(this.dateTimePickerCell1);
            this.Row.Cells.Add(this.dateTimePickerCell2);
            this.Row.Cells.Add(this.dateTimePickerCell3);
            this.Row.Cells.Add(this.numericUpDownCell1);
            this.Row.Cells.Add(this.numericUpDownCell2);
            this.Row.Cells.Add(this.numericUpDownCell3);
            this.Row.Height = 21;
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell6);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell7);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell8);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell9);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell11);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell10);
            this.columnHeaderSection1.Height = 25;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
            this.cornerHeaderCell1.TabIndex = 10;
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell1.TabIndex = 0;
            this.columnHeaderCell1.Value = "Sender";
            this.columnHeaderCell2.Location = new System.Drawing.Point(130, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell2.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell2.TabIndex = 1;
            this.columnHeaderCell2.Value = "Recipient";
            this.columnHeaderCell3.Location = new System.Drawing.Point(210, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell3.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell3.TabIndex = 2;
            this.columnHeaderCell3.Value = "CC";
            this.columnHeaderCell4.Location = new System.Drawing.Point(290, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(99, 25);
            this.columnHeaderCell4.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell4.TabIndex = 3;
            this.columnHeaderCell4.Value = "Subject";
            this.columnHeaderCell6.Location = new System.Drawing.Point(389, 0);
            this.columnHeaderCell6.Name = "columnHeaderCell6";
            this.columnHeaderCell6.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell6.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell6.TabIndex = 4;
            this.columnHeaderCell6.Value = "ReceivedTime";
            this.columnHeaderCell7.Location = new System.Drawing.Point(489, 0);
            this.columnHeaderCell7.Name = "columnHeaderCell7";
            this.columnHeaderCell7.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell7.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell7.TabIndex = 5;
            this.columnHeaderCell7.Value = "SentTime";
            this.columnHeaderCell8.DataField = "UnitPrice";
            this.columnHeaderCell8.Location = new System.Drawing.Point(589, 0);
            this.columnHeaderCell8.Name = "columnHeaderCell8";
            this.columnHeaderCell8.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell8.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell8.TabIndex = 6;
            this.columnHeaderCell8.Value = "WrittenOn";
            this.columnHeaderCell9.DataField = "UnitPrice";
            this.columnHeaderCell9.Location = new System.Drawing.Point(689, 0);
            this.columnHeaderCell9.Name = "columnHeaderCell9";
            this.columnHeaderCell9.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell9.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell9.TabIndex = 7;
            this.columnHeaderCell9.Value = "Size";
            this.columnHeaderCell11.DataField = "UnitPrice";
            this.columnHeaderCell11.Location = new System.Drawing.Point(769, 0);
            this.columnHeaderCell11.Name = "columnHeaderCell11";
            this.columnHeaderCell11.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell11.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell11.TabIndex = 8;
            this.columnHeaderCell11.Value = "Flag";
            this.columnHeaderCell10.DataField = "UnitPrice";
            this.columnHeaderCell10.Location = new System.Drawing.Point(849, 0);
            this.columnHeaderCell10.Name = "columnHeaderCell10";
            this.columnHeaderCell10.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell10.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.columnHeaderCell10.TabIndex = 9;
            this.columnHeaderCell10.Value = "Importance";
            this.textBoxCell1.DataField = "Sender";
            this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { GradientColors = new Color[] { Color.FromArgb(235, 237, 200) }, GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Horizontal };
            this.textBoxCell1.TabIndex = 0;
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
            this.rowHeaderCell1.TabIndex = 10;
            this.rowHeaderCell1.ValueFormat = "%1%";
            this.numericUpDownCell2.DataField = "Flag";
            this.numericUpDownCell2.Location = new System.Drawing.Point(769, 0);
            this.numericUpDownCell2.Minimum = new decimal(new int[] { 0, 0, 0, 0 });
            this.numericUpDownCell2.Name = "numericUpDownCell2";
            this.numericUpDownCell2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways;
            this.numericUpDownCell2.Style = new GrapeCity.Win.MultiRow.CellStyle() { ImeMode = ImeMode.Off, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            this.numericUpDownCell2.TabIndex = 8;
            this.numericUpDownCell3.DataField = "Importance";
            this.numericUpDownCell3.Location = new System.Drawing.Point(849, 0);
            this.numericUpDownCell3.Maximum = new decimal(new int[] { 2, 0, 0, 0 });
            this.numericUpDownCell3.Minimum = new decimal(new int[] { 0, 0, 0, 0 });
            this.numericUpDownCell3.Name = "numericUpDownCell3";
            this.numericUpDownCell3.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways;
            this.numericUpDownCell3.Style = new GrapeCity.Win.MultiRow.CellStyle() { GradientColors = new Color[] { Color.FromArgb(167, 255, 187) }, GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Forward, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Horizontal, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            this.numericUpDownCell3.TabIndex = 9;
            this.numericUpDownCell1.DataField = "Size";
            this.numericUpDownCell1.DecimalPlaces = 1;
            this.numericUpDownCell1.Location = new System.Drawing.Point(689, 0);
            this.numericUpDownCell1.Minimum = new decimal(new int[] { 0, 0, 0, 0 });
            this.numericUpDownCell1.Name = "numericUpDownCell1";
            this.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways;
            this.numericUpDownCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { ImeMode = ImeMode.Off, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            this.numericUpDownCell1.TabIndex = 7;
            this.dateTimePickerCell2.DataField = "SentTime";
            this.dateTimePickerCell2.Location = new System.Drawing.Point(489, 0);
            this.dateTimePickerCell2.Name = "dateTimePickerCell2";
            this.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways;
            this.dateTimePickerCell2.Size = new System.Drawing.Size(100, 21);
            this.dateTimePickerCell2.Style = new GrapeCity.Win.MultiRow.CellStyle() { GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Forward, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Horizontal, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            this.dateTimePickerCell2.TabIndex = 5;
            this.dateTimePickerCell3.DataField = "WrittenOn";
            this.dateTimePickerCell3.Location = new System.Drawing.Point(589, 0);
            this.dateTimePickerCell3.Name = "dateTimePickerCell3";
            this.dateTimePickerCell3.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways;
            this.dateTimePickerCell3.Size = new System.Drawing.Size(100, 21);
            this.dateTimePickerCell3.Style = new GrapeCity.Win.MultiRow.CellStyle() { GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Forward, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Horizontal, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            this.dateTimePickerCell3.TabIndex = 6;
            this.textBoxCell2.DataField = "Recipient";
            this.textBoxCell2.Location = new System.Drawing.Point(130, 0);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.TabIndex = 1;
            this.textBoxCell3.DataField = "CC";
            this.textBoxCell3.Location = new System.Drawing.Point(210, 0);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.TabIndex = 2;
            this.textBoxCell4.DataField = "Subject";
            this.textBoxCell4.Location = new System.Drawing.Point(290, 0);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(99, 21);
            this.textBoxCell4.TabIndex = 3;
            this.dateTimePickerCell1.DataField = "ReceivedTime";
            this.dateTimePickerCell1.Location = new System.Drawing.Point(389, 0);
            this.dateTimePickerCell1.Name = "dateTimePickerCell1";
            this.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowAlways;
            this.dateTimePickerCell1.Size = new System.Drawing.Size(100, 21);
            this.dateTimePickerCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            this.dateTimePickerCell1.TabIndex = 4;
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});
            this.ColumnHeadersDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.SystemColors.Control, Border = new GrapeCity.Win.MultiRow.Border(), DisabledBackColor = System.Drawing.SystemColors.Control, DisabledForeColor = System.Drawing.SystemColors.GrayText, Font = new System.Drawing.Font("SimSun", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))), ForeColor = System.Drawing.SystemColors.WindowText, Format = "", GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Vertical, ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter, ImeMode = ImeMode.NoControl, ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal, LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None, Margin = new Padding(0), Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True, Padding = new Padding(0), PatternColor = System.Drawing.SystemColors.WindowText, PatternStyle = ((GrapeCity.Win.MultiRow.MultiRowHatchStyle)(-1)), SelectionBackColor = System.Drawing.SystemColors.Highlight, SelectionForeColor = System.Drawing.SystemColors.HighlightText, TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft, TextAngle = 0F, TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat, TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.NotSet, TextIndent = 0, TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False, UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False, WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True };
            this.RowsDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.SystemColors.Control, Border = new GrapeCity.Win.MultiRow.Border(), DisabledBackColor = System.Drawing.SystemColors.Control, DisabledForeColor = System.Drawing.SystemColors.GrayText, Font = new System.Drawing.Font("SimSun", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))), ForeColor = System.Drawing.SystemColors.WindowText, Format = "", GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Vertical, ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter, ImeMode = ImeMode.NoControl, ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal, LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None, Margin = new Padding(0), Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True, Padding = new Padding(0), PatternColor = System.Drawing.SystemColors.WindowText, PatternStyle = ((GrapeCity.Win.MultiRow.MultiRowHatchStyle)(-1)), SelectionBackColor = System.Drawing.SystemColors.Highlight, SelectionForeColor = System.Drawing.SystemColors.HighlightText, TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft, TextAngle = 0F, TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat, TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.NotSet, TextIndent = 0, TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False, UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False, WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True };
            this.Width = 929;
        }
    }
}
