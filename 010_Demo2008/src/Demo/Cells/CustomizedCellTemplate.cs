/*
 * Defines a designer-built template with one 47-pixel row: a row header, an EditedProgressBarCell
 * and a CheckedListBoxCell. A column header section sits above, with cells placed to line up with
 * them. The list cell's Items are loaded from the resource file, and its NullValue shows a prompt
 * while nothing is checked.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Cells
{
    [ToolboxItem(true)]
    public sealed class CustomizedCellTemplate : Template
    {
        private System.ComponentModel.IContainer components;
        private EditedProgressBarCell editedProgressBarCell1;
        private CheckedListBoxCell checkedListBoxCell1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        public CustomizedCellTemplate()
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
        /// Header cells reuse the body cells' x positions and widths so the columns line up. The
        /// widths 80 + 153 + 217 add up to the template Width of 450.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(CustomizedCellTemplate));
            GrapeCity.Win.MultiRow.CellStyle cellStyle1 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle2 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border1 = new GrapeCity.Win.MultiRow.Border();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.editedProgressBarCell1 = new Demo.Cells.EditedProgressBarCell();
            this.checkedListBoxCell1 = new Demo.Cells.CheckedListBoxCell();
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.editedProgressBarCell1);
            this.Row.Cells.Add(this.checkedListBoxCell1);
            this.Row.Height = 47;
            //
            // rowHeaderCell1
            //
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(80, 47);
            this.rowHeaderCell1.TabIndex = 5;
            this.rowHeaderCell1.ValueFormat = "%1%";
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Height = 25;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(80, 25);
            this.cornerHeaderCell1.TabIndex = 0;
            // 
            // columnHeaderCell1
            // 
            this.columnHeaderCell1.Location = new System.Drawing.Point(80, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(153, 25);
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.Value = "Editable ProgressBarCell";
            // 
            // columnHeaderCell2
            // 
            this.columnHeaderCell2.Location = new System.Drawing.Point(233, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(217, 25);
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.Value = "CheckedListBoxCell";
            // 
            // editedProgressBarCell1
            // 
            this.editedProgressBarCell1.EditingCellFormattedValue = ((object)(0));
            this.editedProgressBarCell1.Location = new System.Drawing.Point(80, 0);
            this.editedProgressBarCell1.Name = "editedProgressBarCell1";
            this.editedProgressBarCell1.ReadOnly = false;
            this.editedProgressBarCell1.Size = new System.Drawing.Size(153, 47);
            this.editedProgressBarCell1.TabIndex = 1;
            this.checkedListBoxCell1.Items = ((System.Collections.ArrayList)(resources.GetObject("checkedListBoxCell1.Items")));
            this.checkedListBoxCell1.Location = new System.Drawing.Point(233, 0);
            this.checkedListBoxCell1.Name = "checkedListBoxCell1";
            this.checkedListBoxCell1.Size = new System.Drawing.Size(217, 47);
            cellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle1.NullValue = "DoubleClick to edit";
            this.checkedListBoxCell1.Style = cellStyle1;
            this.checkedListBoxCell1.TabIndex = 2;
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});
            cellStyle2.BackColor = System.Drawing.SystemColors.Control;
            cellStyle2.Border = border1;
            cellStyle2.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle2.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle2.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle2.Format = "";
            cellStyle2.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.LeftToRight;
            cellStyle2.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.BackwardDiagonal;
            cellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter;
            cellStyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle2.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.DEPENDS_ON_GLOBAL_SETTINGS;
            cellStyle2.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.NoAdjust;
            cellStyle2.Margin = new System.Windows.Forms.Padding(0);
            cellStyle2.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle2.Padding = new System.Windows.Forms.Padding(0);
            cellStyle2.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle2.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
            cellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle2.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.NoAdjust;
            cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            cellStyle2.TextAngle = 0F;
            cellStyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.NoAdjust;
            cellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.TextAboveImage;
            cellStyle2.TextIndent = 0;
            cellStyle2.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle2.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.ColumnHeadersDefaultHeaderCellStyle = cellStyle2;
            this.Width = 450;

        }

    }
}
