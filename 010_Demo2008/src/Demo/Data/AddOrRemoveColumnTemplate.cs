/*
 * Defines the grid layout for the add/remove-column demo. It has a 50-wide row header and four
 * 100-wide text box cells at x = 50, 150, 250 and 350. Above them is a 25-high header section with
 * a corner cell and four centered column headers at the same offsets. The total width of 450
 * equals 50 + 4 × 100.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using GrapeCity.Win.MultiRow;

namespace Demo.Data
{
    /// <summary>
    /// 增减列的模板。
    /// </summary>
    [ToolboxItem(true)]
    public sealed class AddOrRemoveColumnTemplate : Template
    {
        private System.ComponentModel.IContainer components = null;
        /// <summary>
        /// The header section holds the corner cell and then columnHeaderCellN in the same order as
        /// the row holds rowHeaderCell1 and then textBoxCellN, so each header shares its data
        /// cell's index and the user control removes both by one index.
        /// </summary>
        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
        private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        /// <summary>
        /// 初始化 AddOrRemoveColumnTemplate 类的新实例
        /// </summary>
        public AddOrRemoveColumnTemplate()
        {
            InitializeComponent();
        }

        /// <summary>
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows 窗体设计器生成的代码

        /// <summary>
        /// 设计器支持所需的方法 - 不要
        /// 使用代码编辑器修改此方法的内容。
        /// </summary>
        private void InitializeComponent()
        {
            this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell3 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell4 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.textBoxCell1 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell3 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell4 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell2 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.textBoxCell3);
            this.Row.Cells.Add(this.textBoxCell4);
            this.Row.Height = 21;
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Height = 25;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
            this.cornerHeaderCell1.TabIndex = 0;
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() {TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.Value = "Column1";
            this.columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell2.Style = new GrapeCity.Win.MultiRow.CellStyle() {TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.Value = "Column2";
            this.columnHeaderCell3.Location = new System.Drawing.Point(250, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell3.Style = new GrapeCity.Win.MultiRow.CellStyle() {TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell3.TabIndex = 3;
            this.columnHeaderCell3.Value = "Column3";
            this.columnHeaderCell4.Location = new System.Drawing.Point(350, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell4.Style = new GrapeCity.Win.MultiRow.CellStyle() {TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.columnHeaderCell4.TabIndex = 4;
            this.columnHeaderCell4.Value = "Column4";
            this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell1.TabIndex = 1;
            this.textBoxCell3.Location = new System.Drawing.Point(250, 0);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell3.TabIndex = 3;
            this.textBoxCell4.Location = new System.Drawing.Point(350, 0);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell4.TabIndex = 4;
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
            this.rowHeaderCell1.TabIndex = 0;
            this.rowHeaderCell1.ValueFormat = "%1%";
            this.textBoxCell2.Location = new System.Drawing.Point(150, 0);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell2.TabIndex = 2;
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});
            this.ColumnHeadersDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), ForeColor = System.Drawing.SystemColors.WindowText, SelectionBackColor = System.Drawing.SystemColors.Highlight, ImeMode = System.Windows.Forms.ImeMode.NoControl, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft, BackColor = System.Drawing.SystemColors.Control, Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))), Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None, WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True, PatternStyle = ((GrapeCity.Win.MultiRow.MultiRowHatchStyle)(-1)), GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center, Format = "", DisabledBackColor = System.Drawing.SystemColors.Control, LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None, TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False, UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False, TextIndent = 0, DisabledForeColor = System.Drawing.SystemColors.GrayText, Padding = new System.Windows.Forms.Padding(0, 0, 0, 0), PatternColor = System.Drawing.SystemColors.WindowText, SelectionForeColor = System.Drawing.SystemColors.HighlightText, TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat, ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal, Margin = new System.Windows.Forms.Padding(0, 0, 0, 0), TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay, TextAngle = 0F, ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter, TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None};
            this.RowsDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), ForeColor = System.Drawing.SystemColors.WindowText, SelectionBackColor = System.Drawing.SystemColors.Highlight, ImeMode = System.Windows.Forms.ImeMode.NoControl, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft, BackColor = System.Drawing.SystemColors.Control, Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))), Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True, GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None, WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True, PatternStyle = ((GrapeCity.Win.MultiRow.MultiRowHatchStyle)(-1)), GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center, Format = "", DisabledBackColor = System.Drawing.SystemColors.Control, LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None, TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False, UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False, TextIndent = 0, DisabledForeColor = System.Drawing.SystemColors.GrayText, Padding = new System.Windows.Forms.Padding(0, 0, 0, 0), PatternColor = System.Drawing.SystemColors.WindowText, SelectionForeColor = System.Drawing.SystemColors.HighlightText, TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat, ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal, Margin = new System.Windows.Forms.Padding(0, 0, 0, 0), TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay, TextAngle = 0F, ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter, TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None};
            this.Width = 450;
        }

        #endregion
    }
}
