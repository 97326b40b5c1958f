/*
 * Defines a grid template with one 21-pixel row: a 50-pixel row header, then six 100-pixel text
 * box cells from x=50 to x=650. Each cell sits under a column header at the same x position in a
 * 25-pixel header section, so the columns line up. Only the first two cells are bound, to the
 * Display and Description data fields. The template Width of 650 equals the last cell's right edge
 * (550 + 100).
 */
using System.ComponentModel;
using System.Collections.Generic;
using System.Drawing;

namespace Demo.Behavior
{
    /// <summary>
    /// Lets the template appear in the designer toolbox.
    /// </summary>
    [System.ComponentModel.ToolboxItem(true)]
    public sealed class EditingStateTemplate : global::GrapeCity.Win.MultiRow.Template
    {
        private System.ComponentModel.IContainer components;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        private global::GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private global::GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        private global::GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
        private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private global::GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private global::GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private global::GrapeCity.Win.MultiRow.TextBoxCell textBoxCell5;
        private global::GrapeCity.Win.MultiRow.TextBoxCell textBoxCell6;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell5;
        private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell6;

        public EditingStateTemplate()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Creates every cell first, then adds it to the row or header section, then sets its
        /// position, size and tab order.
        /// </summary>
        private void InitializeComponent()
        {
            this.columnHeaderSection1 = new global::GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.cornerHeaderCell1 = new global::GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.columnHeaderCell1 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell2 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell3 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell4 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell5 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell6 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.textBoxCell1 = new global::GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell2 = new global::GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell1 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell3 = new global::GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell4 = new global::GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell5 = new global::GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell6 = new global::GrapeCity.Win.MultiRow.TextBoxCell();
            // 
            // Row
            // 
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.textBoxCell3);
            this.Row.Cells.Add(this.textBoxCell4);
            this.Row.Cells.Add(this.textBoxCell5);
            this.Row.Cells.Add(this.textBoxCell6);
            this.Row.Height = 21;
            // 
            // columnHeaderSection1
            // 
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell5);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell6);
            this.columnHeaderSection1.Height = 25;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
            this.cornerHeaderCell1.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.cornerHeaderCell1.TabIndex = 0;
            // 
            // columnHeaderCell1
            // 
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell1.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.Value = "Display";
            // 
            // columnHeaderCell2
            // 
            this.columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell2.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.Value = "Description";
            // 
            // columnHeaderCell3
            // 
            this.columnHeaderCell3.Location = new System.Drawing.Point(250, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell3.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell3.TabIndex = 3;
            this.columnHeaderCell3.Value = "Column1";
            // 
            // columnHeaderCell4
            // 
            this.columnHeaderCell4.Location = new System.Drawing.Point(350, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell4.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell4.TabIndex = 4;
            this.columnHeaderCell4.Value = "Column2";
            // 
            // columnHeaderCell5
            // 
            this.columnHeaderCell5.Location = new System.Drawing.Point(450, 0);
            this.columnHeaderCell5.Name = "columnHeaderCell5";
            this.columnHeaderCell5.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell5.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell5.TabIndex = 5;
            this.columnHeaderCell5.Value = "Column3";
            // 
            // columnHeaderCell6
            // 
            this.columnHeaderCell6.Location = new System.Drawing.Point(550, 0);
            this.columnHeaderCell6.Name = "columnHeaderCell6";
            this.columnHeaderCell6.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell6.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell6.TabIndex = 6;
            this.columnHeaderCell6.Value = "Column4";
            // 
            // textBoxCell1
            // 
            this.textBoxCell1.DataField = "Display";
            this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell1.TabIndex = 1;
            // 
            // textBoxCell2
            // 
            this.textBoxCell2.DataField = "Description";
            this.textBoxCell2.Location = new System.Drawing.Point(150, 0);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell2.TabIndex = 2;
            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
            this.rowHeaderCell1.Style = new global::GrapeCity.Win.MultiRow.CellStyle() {
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.rowHeaderCell1.TabIndex = 0;
            this.rowHeaderCell1.ValueFormat = "%1%";
            // 
            // textBoxCell3
            // 
            this.textBoxCell3.Location = new System.Drawing.Point(250, 0);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell3.TabIndex = 3;
            // 
            // textBoxCell4
            // 
            this.textBoxCell4.Location = new System.Drawing.Point(350, 0);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell4.TabIndex = 4;
            // 
            // textBoxCell5
            // 
            this.textBoxCell5.Location = new System.Drawing.Point(450, 0);
            this.textBoxCell5.Name = "textBoxCell5";
            this.textBoxCell5.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell5.TabIndex = 5;
            // 
            // textBoxCell6
            // 
            this.textBoxCell6.Location = new System.Drawing.Point(550, 0);
            this.textBoxCell6.Name = "textBoxCell6";
            this.textBoxCell6.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell6.TabIndex = 6;
            // 
            // Template
            // 
            this.ColumnHeaders.AddRange(new global::GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            columnHeaderSection1});
            this.ColumnHeadersDefaultHeaderCellStyle = new global::GrapeCity.Win.MultiRow.CellStyle() {
            BackColor = System.Drawing.SystemColors.Control,
            Border = new global::GrapeCity.Win.MultiRow.Border(),
            DisabledBackColor = System.Drawing.SystemColors.Control,
            DisabledForeColor = System.Drawing.SystemColors.GrayText,
            Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))),
            ForeColor = System.Drawing.SystemColors.WindowText,
            Format = "",
            GradientDirection = global::GrapeCity.Win.MultiRow.GradientDirection.Center,
            GradientStyle = global::GrapeCity.Win.MultiRow.GradientStyle.None,
            ImageAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
            ImeMode = System.Windows.Forms.ImeMode.NoControl,
            ImeSentenceMode = global::GrapeCity.Win.MultiRow.ImeSentenceMode.Normal,
            LineAdjustment = global::GrapeCity.Win.MultiRow.LineAdjustment.None,
            Margin = new System.Windows.Forms.Padding(0),
            Multiline = global::GrapeCity.Win.MultiRow.MultiRowTriState.True,
            Padding = new System.Windows.Forms.Padding(0),
            PatternColor = System.Drawing.SystemColors.WindowText,
            PatternStyle = global::GrapeCity.Win.MultiRow.MultiRowHatchStyle.None,
            SelectionBackColor = System.Drawing.SystemColors.Highlight,
            SelectionForeColor = System.Drawing.SystemColors.HighlightText,
            TextAdjustment = global::GrapeCity.Win.MultiRow.TextAdjustment.None,
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft,
            TextAngle = 0F,
            TextEffect = global::GrapeCity.Win.MultiRow.TextEffect.Flat,
            TextImageRelation = global::GrapeCity.Win.MultiRow.MultiRowTextImageRelation.NotSet,
            TextIndent = 0,
            TextVertical = global::GrapeCity.Win.MultiRow.MultiRowTriState.False,
            UseCompatibleTextRendering = global::GrapeCity.Win.MultiRow.MultiRowTriState.False,
            WordWrap = global::GrapeCity.Win.MultiRow.MultiRowTriState.True};
            this.RowsDefaultHeaderCellStyle = new global::GrapeCity.Win.MultiRow.CellStyle() {
            BackColor = System.Drawing.SystemColors.Control,
            Border = new global::GrapeCity.Win.MultiRow.Border(),
            DisabledBackColor = System.Drawing.SystemColors.Control,
            DisabledForeColor = System.Drawing.SystemColors.GrayText,
            Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))),
            ForeColor = System.Drawing.SystemColors.WindowText,
            Format = "",
            GradientDirection = global::GrapeCity.Win.MultiRow.GradientDirection.Center,
            GradientStyle = global::GrapeCity.Win.MultiRow.GradientStyle.None,
            ImageAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
            ImeMode = System.Windows.Forms.ImeMode.NoControl,
            ImeSentenceMode = global::GrapeCity.Win.MultiRow.ImeSentenceMode.Normal,
            LineAdjustment = global::GrapeCity.Win.MultiRow.LineAdjustment.None,
            Margin = new System.Windows.Forms.Padding(0),
            Multiline = global::GrapeCity.Win.MultiRow.MultiRowTriState.True,
            Padding = new System.Windows.Forms.Padding(0),
            PatternColor = System.Drawing.SystemColors.WindowText,
            PatternStyle = global::GrapeCity.Win.MultiRow.MultiRowHatchStyle.None,
            SelectionBackColor = System.Drawing.SystemColors.Highlight,
            SelectionForeColor = System.Drawing.SystemColors.HighlightText,
            TextAdjustment = global::GrapeCity.Win.MultiRow.TextAdjustment.None,
            TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft,
            TextAngle = 0F,
            TextEffect = global::GrapeCity.Win.MultiRow.TextEffect.Flat,
            TextImageRelation = global::GrapeCity.Win.MultiRow.MultiRowTextImageRelation.NotSet,
            TextIndent = 0,
            TextVertical = global::GrapeCity.Win.MultiRow.MultiRowTriState.False,
            UseCompatibleTextRendering = global::GrapeCity.Win.MultiRow.MultiRowTriState.False,
            WordWrap = global::GrapeCity.Win.MultiRow.MultiRowTriState.True};
            this.Width = 650;

        }
    }
}
