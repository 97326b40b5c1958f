using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Layout
{
	[ToolboxItem(true)]
	public sealed class ZoomTemplate : Template
	{
		private System.ComponentModel.IContainer components;
		private ColumnHeaderSection columnHeaderSection1;
		private ColumnHeaderCell columnHeaderCell1;
		private RowHeaderCell rowHeaderCell1;
		private ColumnHeaderCell columnHeaderCell2;
		private ColumnHeaderCell columnHeaderCell3;
		private CornerHeaderCell cornerHeaderCell1;
		private TextBoxCell textBoxCell1;
		private TextBoxCell textBoxCell2;
		private NumericUpDownCell numericUpDownCell1;

		public ZoomTemplate()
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

		#region コンポーネント デザイナで生成されたコード

		private void InitializeComponent()
		{
			CellStyle cellStyle1 = new CellStyle();
			Border border1 = new Border();
			CellStyle cellStyle2 = new CellStyle();
			Border border2 = new Border();
			this.columnHeaderSection1 = new ColumnHeaderSection();
			this.cornerHeaderCell1 = new CornerHeaderCell();
			this.columnHeaderCell1 = new ColumnHeaderCell();
			this.columnHeaderCell2 = new ColumnHeaderCell();
			this.columnHeaderCell3 = new ColumnHeaderCell();
			this.rowHeaderCell1 = new RowHeaderCell();
			this.textBoxCell1 = new TextBoxCell();
			this.textBoxCell2 = new TextBoxCell();
			this.numericUpDownCell1 = new NumericUpDownCell();
			// 
			// Row
			// 
			this.Row.Cells.Add(this.rowHeaderCell1);
			this.Row.Cells.Add(this.textBoxCell1);
			this.Row.Cells.Add(this.textBoxCell2);
			this.Row.Cells.Add(this.numericUpDownCell1);
			this.Row.Height = 21;
			// 
			// columnHeaderSection1
			// 
			this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
			this.columnHeaderSection1.Height = 25;
			this.columnHeaderSection1.Name = "columnHeaderSection1";
			// 
			// CornerHeaderCell
			// 
			this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.cornerHeaderCell1.Name = "cornerHeaderCell1";
			this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
			this.cornerHeaderCell1.TabIndex = 8;
			// 
			// columnHeaderCell1
			// 
			this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
			this.columnHeaderCell1.Name = "columnHeaderCell1";
			this.columnHeaderCell1.Size = new System.Drawing.Size(100, 25);
			this.columnHeaderCell1.TabIndex = 0;
			this.columnHeaderCell1.Value = "Display";
			// 
			// columnHeaderCell2
			// 
			this.columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
			this.columnHeaderCell2.Name = "columnHeaderCell2";
			this.columnHeaderCell2.Size = new System.Drawing.Size(150, 25);
			this.columnHeaderCell2.TabIndex = 1;
			this.columnHeaderCell2.Value = "Description";
			// 
			// columnHeaderCell3
			// 
			this.columnHeaderCell3.Location = new System.Drawing.Point(300, 0);
			this.columnHeaderCell3.Name = "columnHeaderCell3";
			this.columnHeaderCell3.Size = new System.Drawing.Size(100, 25);
			this.columnHeaderCell3.TabIndex = 2;
			this.columnHeaderCell3.Value = "Value";
			// 
			// rowHeaderCell1
			// 
			this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.rowHeaderCell1.Name = "rowHeaderCell1";
			this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
			this.rowHeaderCell1.TabIndex = 8;
			this.rowHeaderCell1.ValueFormat = "%1%";
			// 
			// textBoxCell1
			// 
			this.textBoxCell1.DataField = "Display";
			this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
			this.textBoxCell1.Name = "textBoxCell1";
			this.textBoxCell1.Size = new System.Drawing.Size(100, 21);
			this.textBoxCell1.TabIndex = 9;
			// 
			// textBoxCell2
			// 
			this.textBoxCell2.DataField = "Description";
			this.textBoxCell2.Location = new System.Drawing.Point(150, 0);
			this.textBoxCell2.Name = "textBoxCell2";
			this.textBoxCell2.Size = new System.Drawing.Size(150, 21);
			this.textBoxCell2.TabIndex = 10;
			// 
			// numericUpDownCell1
			// 
			this.numericUpDownCell1.DataField = "Value";
			this.numericUpDownCell1.Location = new System.Drawing.Point(300, 0);
			this.numericUpDownCell1.Name = "numericUpDownCell1";
			this.numericUpDownCell1.ShowSpinButton = CellButtonVisibility.ShowForCurrentRow;
			this.numericUpDownCell1.Size = new System.Drawing.Size(100, 21);
			this.numericUpDownCell1.TabIndex = 11;
			// 
			// ZoomTemplate
			// 
			this.ColumnHeaders.AddRange(new ColumnHeaderSection[] {
            this.columnHeaderSection1});
			cellStyle1.BackColor = System.Drawing.SystemColors.Control;
			cellStyle1.Border = border1;
			cellStyle1.DisabledBackColor = System.Drawing.SystemColors.Control;
			cellStyle1.DisabledForeColor = System.Drawing.SystemColors.GrayText;
			cellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle1.ForeColor = System.Drawing.SystemColors.WindowText;
			cellStyle1.Format = "";
			cellStyle1.GradientDirection = GradientDirection.Vertical;
			cellStyle1.GradientStyle = GradientStyle.None;
			cellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			cellStyle1.ImeSentenceMode = ImeSentenceMode.Normal;
			cellStyle1.LineAdjustment = LineAdjustment.None;
			cellStyle1.Margin = new System.Windows.Forms.Padding(0);
			cellStyle1.Multiline = MultiRowTriState.True;
			cellStyle1.Padding = new System.Windows.Forms.Padding(0);
			cellStyle1.PatternColor = System.Drawing.SystemColors.WindowText;
			cellStyle1.PatternStyle = MultiRowHatchStyle.None;
			cellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			cellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			cellStyle1.TextAdjustment = TextAdjustment.None;
			cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle1.TextAngle = ((float)(0f));
			cellStyle1.TextEffect = TextEffect.Flat;
			cellStyle1.TextImageRelation = MultiRowTextImageRelation.Overlay;
			cellStyle1.TextIndent = 0;
			cellStyle1.TextVertical = MultiRowTriState.False;
			cellStyle1.UseCompatibleTextRendering = MultiRowTriState.False;
			cellStyle1.WordWrap = MultiRowTriState.True;
			this.ColumnHeadersDefaultHeaderCellStyle = cellStyle1;
			cellStyle2.BackColor = System.Drawing.SystemColors.Control;
			cellStyle2.Border = border2;
			cellStyle2.DisabledBackColor = System.Drawing.SystemColors.Control;
			cellStyle2.DisabledForeColor = System.Drawing.SystemColors.GrayText;
			cellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle2.ForeColor = System.Drawing.SystemColors.WindowText;
			cellStyle2.Format = "";
			cellStyle2.GradientDirection = GradientDirection.Vertical;
			cellStyle2.GradientStyle = GradientStyle.None;
			cellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			cellStyle2.ImeSentenceMode = ImeSentenceMode.Normal;
			cellStyle2.LineAdjustment = LineAdjustment.None;
			cellStyle2.Margin = new System.Windows.Forms.Padding(0);
			cellStyle2.Multiline = MultiRowTriState.True;
			cellStyle2.Padding = new System.Windows.Forms.Padding(0);
			cellStyle2.PatternColor = System.Drawing.SystemColors.WindowText;
			cellStyle2.PatternStyle = MultiRowHatchStyle.None;
			cellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			cellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			cellStyle2.TextAdjustment = TextAdjustment.None;
			cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle2.TextAngle = ((float)(0f));
			cellStyle2.TextEffect = TextEffect.Flat;
			cellStyle2.TextImageRelation = MultiRowTextImageRelation.Overlay;
			cellStyle2.TextIndent = 0;
			cellStyle2.TextVertical = MultiRowTriState.False;
			cellStyle2.UseCompatibleTextRendering = MultiRowTriState.False;
			cellStyle2.WordWrap = MultiRowTriState.True;
			this.RowsDefaultHeaderCellStyle = cellStyle2;
			this.Width = 400;
		}

		#endregion
	}
}
