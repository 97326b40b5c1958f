/*
 * Defines a MultiRow grid template. Each row holds two numeric cells with spin buttons and five
 * computed cells: sum, difference, product, quotient and doubled sum. A footer then aggregates
 * those computed cells over the rows. Expressions, footer statistics and header sorting all refer
 * to cells by their Name strings, so renaming a cell means updating those strings too.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;


namespace Demo.Data
{
	[ToolboxItem(true)]
	public sealed class SummaryCellTemplate : Template
	{
		public SummaryCellTemplate()
		{
			InitializeComponent();
		}
		protected override void Dispose(bool disposing)
		{
			// Disposes the designer's component container only on explicit disposal, not from a
			// finalizer.
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

#region Component Designer generated code
		private System.ComponentModel.IContainer components;
		private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
		/// <summary>
		/// Operands for the row expressions: for example, Cell1=6 and Cell2=4 show 10, 2, 24, 1.50
		/// (N2 format) and 20.
		/// </summary>
		private GrapeCity.Win.MultiRow.NumericUpDownCell Cell1;
		private GrapeCity.Win.MultiRow.NumericUpDownCell Cell2;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell1;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell2;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell3;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell4;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell5;
		private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
		private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell5;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell6;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell7;
		private GrapeCity.Win.MultiRow.ColumnFooterSection columnFooterSection1;
		/// <summary>
		/// summaryCell6 sets no StatisticsType, so it keeps the library default, which its footer
		/// label calls Sum.
		/// </summary>
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell6;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell7;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell8;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell9;
		private GrapeCity.Win.MultiRow.SummaryCell summaryCell10;
		private GrapeCity.Win.MultiRow.LabelCell labelCell1;
		private GrapeCity.Win.MultiRow.LabelCell labelCell3;
		private GrapeCity.Win.MultiRow.LabelCell labelCell2;
		private GrapeCity.Win.MultiRow.LabelCell labelCell4;
		private GrapeCity.Win.MultiRow.LabelCell labelCell5;
		private void InitializeComponent()
		{
			GrapeCity.Win.MultiRow.CellStyle cellStyle1 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.CellStyle cellStyle2 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.CellStyle cellStyle3 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.CellStyle cellStyle4 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.CellStyle cellStyle5 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Expression expression1 = new GrapeCity.Win.MultiRow.Expression();
			GrapeCity.Win.MultiRow.CellStyle cellStyle6 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Expression expression2 = new GrapeCity.Win.MultiRow.Expression();
			GrapeCity.Win.MultiRow.CellStyle cellStyle7 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Expression expression3 = new GrapeCity.Win.MultiRow.Expression();
			GrapeCity.Win.MultiRow.CellStyle cellStyle8 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Expression expression4 = new GrapeCity.Win.MultiRow.Expression();
			GrapeCity.Win.MultiRow.CellStyle cellStyle9 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Expression expression5 = new GrapeCity.Win.MultiRow.Expression();
			GrapeCity.Win.MultiRow.CellStyle cellStyle10 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.MathStatistics mathStatistics1 = new GrapeCity.Win.MultiRow.MathStatistics();
			GrapeCity.Win.MultiRow.CellStyle cellStyle11 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.RoundedBorder roundedBorder1 = new GrapeCity.Win.MultiRow.RoundedBorder();
			GrapeCity.Win.MultiRow.MathStatistics mathStatistics2 = new GrapeCity.Win.MultiRow.MathStatistics();
			GrapeCity.Win.MultiRow.CellStyle cellStyle12 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.RoundedBorder roundedBorder2 = new GrapeCity.Win.MultiRow.RoundedBorder();
			GrapeCity.Win.MultiRow.MathStatistics mathStatistics3 = new GrapeCity.Win.MultiRow.MathStatistics();
			GrapeCity.Win.MultiRow.CellStyle cellStyle13 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.RoundedBorder roundedBorder3 = new GrapeCity.Win.MultiRow.RoundedBorder();
			GrapeCity.Win.MultiRow.MathStatistics mathStatistics4 = new GrapeCity.Win.MultiRow.MathStatistics();
			GrapeCity.Win.MultiRow.CellStyle cellStyle14 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.RoundedBorder roundedBorder4 = new GrapeCity.Win.MultiRow.RoundedBorder();
			GrapeCity.Win.MultiRow.MathStatistics mathStatistics5 = new GrapeCity.Win.MultiRow.MathStatistics();
			GrapeCity.Win.MultiRow.CellStyle cellStyle15 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.RoundedBorder roundedBorder5 = new GrapeCity.Win.MultiRow.RoundedBorder();
			GrapeCity.Win.MultiRow.Border border1 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle16 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border2 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle17 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border3 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle18 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border4 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle19 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border5 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle20 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border6 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle21 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border7 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle22 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border8 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle23 = new GrapeCity.Win.MultiRow.CellStyle();
			columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
			cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
			columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			columnHeaderCell3 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			columnHeaderCell4 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			columnHeaderCell5 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			columnHeaderCell6 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			columnHeaderCell7 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			Cell1 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
			Cell2 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
			summaryCell1 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell2 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell3 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell4 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell5 = new GrapeCity.Win.MultiRow.SummaryCell();
			rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
			columnFooterSection1 = new GrapeCity.Win.MultiRow.ColumnFooterSection();
			summaryCell6 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell7 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell8 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell9 = new GrapeCity.Win.MultiRow.SummaryCell();
			summaryCell10 = new GrapeCity.Win.MultiRow.SummaryCell();
			labelCell1 = new GrapeCity.Win.MultiRow.LabelCell();
			labelCell2 = new GrapeCity.Win.MultiRow.LabelCell();
			labelCell3 = new GrapeCity.Win.MultiRow.LabelCell();
			labelCell4 = new GrapeCity.Win.MultiRow.LabelCell();
			labelCell5 = new GrapeCity.Win.MultiRow.LabelCell();
			this.Row.Cells.Add(this.rowHeaderCell1);
			this.Row.Cells.Add(this.Cell1);
			this.Row.Cells.Add(this.Cell2);
			this.Row.Cells.Add(this.summaryCell1);
			this.Row.Cells.Add(this.summaryCell2);
			this.Row.Cells.Add(this.summaryCell3);
			this.Row.Cells.Add(this.summaryCell4);
			this.Row.Cells.Add(this.summaryCell5);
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
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell7);
			this.columnHeaderSection1.Height = 25;
			this.columnHeaderSection1.Name = "columnHeaderSection1";
			// 
			// cornerHeaderCell1
			// 
			this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.cornerHeaderCell1.Name = "cornerHeaderCell1";
			this.cornerHeaderCell1.Size = new System.Drawing.Size(40, 25);
			this.cornerHeaderCell1.TabIndex = 0;
			// 
			// columnHeaderCell1
			// 
			this.columnHeaderCell1.Location = new System.Drawing.Point(40, 0);
			this.columnHeaderCell1.Name = "columnHeaderCell1";
			this.columnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell1.Size = new System.Drawing.Size(60, 25);
			this.columnHeaderCell1.SortCellName = "Cell1";
			this.columnHeaderCell1.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			this.columnHeaderCell1.TabIndex = 1;
			this.columnHeaderCell1.Value = "Cell1";
			// 
			// columnHeaderCell2
			// 
			this.columnHeaderCell2.Location = new System.Drawing.Point(100, 0);
			this.columnHeaderCell2.Name = "columnHeaderCell2";
			this.columnHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell2.Size = new System.Drawing.Size(60, 25);
			this.columnHeaderCell2.SortCellName = "Cell2";
			this.columnHeaderCell2.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			this.columnHeaderCell2.TabIndex = 2;
			this.columnHeaderCell2.Value = "Cell2";
			// 
			// columnHeaderCell3
			// 
			this.columnHeaderCell3.Location = new System.Drawing.Point(160, 0);
			this.columnHeaderCell3.Name = "columnHeaderCell3";
			this.columnHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell3.Size = new System.Drawing.Size(105, 25);
			this.columnHeaderCell3.SortCellName = "summaryCell1";
			this.columnHeaderCell3.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.columnHeaderCell3.Style = cellStyle1;
			this.columnHeaderCell3.TabIndex = 3;
			this.columnHeaderCell3.Value = "Cell1+Cell2";
			// 
			// columnHeaderCell4
			// 
			this.columnHeaderCell4.Location = new System.Drawing.Point(265, 0);
			this.columnHeaderCell4.Name = "columnHeaderCell4";
			this.columnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell4.Size = new System.Drawing.Size(105, 25);
			this.columnHeaderCell4.SortCellName = "summaryCell2";
			this.columnHeaderCell4.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.columnHeaderCell4.Style = cellStyle2;
			this.columnHeaderCell4.TabIndex = 4;
			this.columnHeaderCell4.Value = "Cell1-Cell2";
			// 
			// columnHeaderCell5
			// 
			this.columnHeaderCell5.Location = new System.Drawing.Point(370, 0);
			this.columnHeaderCell5.Name = "columnHeaderCell5";
			this.columnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell5.Size = new System.Drawing.Size(105, 25);
			this.columnHeaderCell5.SortCellName = "summaryCell3";
			this.columnHeaderCell5.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.columnHeaderCell5.Style = cellStyle3;
			this.columnHeaderCell5.TabIndex = 5;
			this.columnHeaderCell5.Value = "Cell1×Cell2";
			// 
			// columnHeaderCell6
			// 
			this.columnHeaderCell6.Location = new System.Drawing.Point(475, 0);
			this.columnHeaderCell6.Name = "columnHeaderCell6";
			this.columnHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell6.Size = new System.Drawing.Size(105, 25);
			this.columnHeaderCell6.SortCellName = "summaryCell4";
			this.columnHeaderCell6.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.columnHeaderCell6.Style = cellStyle4;
			this.columnHeaderCell6.TabIndex = 6;
			this.columnHeaderCell6.Value = "Cell1/Cell2";
			// 
			// columnHeaderCell7
			// 
			this.columnHeaderCell7.Location = new System.Drawing.Point(580, 0);
			this.columnHeaderCell7.Name = "columnHeaderCell7";
			this.columnHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.LinkedCell;
			this.columnHeaderCell7.Size = new System.Drawing.Size(113, 25);
			this.columnHeaderCell7.SortCellName = "summaryCell5";
			this.columnHeaderCell7.SortMode = GrapeCity.Win.MultiRow.SortMode.Automatic;
			cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.columnHeaderCell7.Style = cellStyle5;
			this.columnHeaderCell7.TabIndex = 7;
			this.columnHeaderCell7.Value = "(Cell1+Cell2)×2";
			// 
			// Cell1
			// 
			this.Cell1.Location = new System.Drawing.Point(40, 0);
			this.Cell1.Name = "Cell1";
			this.Cell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Visible;
			this.Cell1.Size = new System.Drawing.Size(60, 21);
			this.Cell1.TabIndex = 1;
			// 
			// Cell2
			// 
			this.Cell2.Location = new System.Drawing.Point(100, 0);
			this.Cell2.Name = "Cell2";
			this.Cell2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Visible;
			this.Cell2.Size = new System.Drawing.Size(60, 21);
			this.Cell2.TabIndex = 2;
			// 
			// summaryCell1
			// 
			expression1.ExpressionString = "Cell1+Cell2";
			this.summaryCell1.Calculation = expression1;
			this.summaryCell1.Location = new System.Drawing.Point(160, 0);
			this.summaryCell1.Name = "summaryCell1";
			this.summaryCell1.Size = new System.Drawing.Size(105, 21);
			cellStyle6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(224)))), ((int)(((byte)(192)))));
			cellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell1.Style = cellStyle6;
			this.summaryCell1.TabIndex = 3;
			this.summaryCell1.ToolTipText = "Cell1+Cell2";
			// 
			// summaryCell2
			// 
			expression2.ExpressionString = "Cell1-Cell2";
			this.summaryCell2.Calculation = expression2;
			this.summaryCell2.Location = new System.Drawing.Point(265, 0);
			this.summaryCell2.Name = "summaryCell2";
			this.summaryCell2.Size = new System.Drawing.Size(105, 21);
			cellStyle7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(224)))), ((int)(((byte)(192)))));
			cellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell2.Style = cellStyle7;
			this.summaryCell2.TabIndex = 4;
			this.summaryCell2.ToolTipText = "Cell1 - Cell2";
			// 
			// summaryCell3
			// 
			expression3.ExpressionString = "Cell1 * Cell2";
			this.summaryCell3.Calculation = expression3;
			this.summaryCell3.Location = new System.Drawing.Point(370, 0);
			this.summaryCell3.Name = "summaryCell3";
			this.summaryCell3.Size = new System.Drawing.Size(105, 21);
			cellStyle8.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(224)))), ((int)(((byte)(192)))));
			cellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell3.Style = cellStyle8;
			this.summaryCell3.TabIndex = 5;
			this.summaryCell3.ToolTipText = "Cell1 * Cell2";
			// 
			// summaryCell4
			// 
			expression4.ExpressionString = "Cell1 / Cell2";
			this.summaryCell4.Calculation = expression4;
			this.summaryCell4.Location = new System.Drawing.Point(475, 0);
			this.summaryCell4.Name = "summaryCell4";
			this.summaryCell4.Size = new System.Drawing.Size(105, 21);
			cellStyle9.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(224)))), ((int)(((byte)(192)))));
			cellStyle9.Format = "N2";
			cellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell4.Style = cellStyle9;
			this.summaryCell4.TabIndex = 6;
			this.summaryCell4.ToolTipText = "Cell1 / Cell2";
			// 
			// summaryCell5
			// 
			expression5.ExpressionString = "(Cell1+Cell2)*2";
			this.summaryCell5.Calculation = expression5;
			this.summaryCell5.Location = new System.Drawing.Point(580, 0);
			this.summaryCell5.Name = "summaryCell5";
			this.summaryCell5.Size = new System.Drawing.Size(113, 21);
			cellStyle10.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(224)))), ((int)(((byte)(192)))));
			cellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell5.Style = cellStyle10;
			this.summaryCell5.TabIndex = 7;
			this.summaryCell5.ToolTipText = "(Cell1+Cell2)*2";
			// 
			// rowHeaderCell1
			// 
			this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.rowHeaderCell1.Name = "rowHeaderCell1";
			this.rowHeaderCell1.Size = new System.Drawing.Size(40, 21);
			this.rowHeaderCell1.TabIndex = 0;
			// 
			// columnFooterSection1
			// 
			this.columnFooterSection1.Cells.Add(this.summaryCell6);
			this.columnFooterSection1.Cells.Add(this.summaryCell7);
			this.columnFooterSection1.Cells.Add(this.summaryCell8);
			this.columnFooterSection1.Cells.Add(this.summaryCell9);
			this.columnFooterSection1.Cells.Add(this.summaryCell10);
			this.columnFooterSection1.Cells.Add(this.labelCell1);
			this.columnFooterSection1.Cells.Add(this.labelCell2);
			this.columnFooterSection1.Cells.Add(this.labelCell3);
			this.columnFooterSection1.Cells.Add(this.labelCell4);
			this.columnFooterSection1.Cells.Add(this.labelCell5);
			this.columnFooterSection1.Height = 46;
			this.columnFooterSection1.Name = "columnFooterSection1";
			// 
			// summaryCell6
			// 
			mathStatistics1.CellName = "summaryCell1";
			this.summaryCell6.Calculation = mathStatistics1;
			this.summaryCell6.Location = new System.Drawing.Point(160, 10);
			this.summaryCell6.Name = "summaryCell6";
			this.summaryCell6.Size = new System.Drawing.Size(103, 33);
			roundedBorder1.AllCornerRadius = 0.2F;
			roundedBorder1.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
			cellStyle11.Border = roundedBorder1;
			cellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle11.Padding = new System.Windows.Forms.Padding(0, 0, 0, 5);
			cellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell6.Style = cellStyle11;
			this.summaryCell6.TabIndex = 0;
			// 
			// summaryCell7
			// 
			mathStatistics2.CellName = "summaryCell3";
			mathStatistics2.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Average;
			this.summaryCell7.Calculation = mathStatistics2;
			this.summaryCell7.Location = new System.Drawing.Point(371, 10);
			this.summaryCell7.Name = "summaryCell7";
			this.summaryCell7.Size = new System.Drawing.Size(102, 33);
			roundedBorder2.AllCornerRadius = 0.2F;
			roundedBorder2.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
			cellStyle12.Border = roundedBorder2;
			cellStyle12.Format = "N3";
			cellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle12.Padding = new System.Windows.Forms.Padding(0, 0, 0, 5);
			cellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell7.Style = cellStyle12;
			this.summaryCell7.TabIndex = 2;
			// 
			// summaryCell8
			// 
			mathStatistics3.CellName = "summaryCell2";
			mathStatistics3.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Count;
			this.summaryCell8.Calculation = mathStatistics3;
			this.summaryCell8.Location = new System.Drawing.Point(266, 10);
			this.summaryCell8.Name = "summaryCell8";
			this.summaryCell8.Size = new System.Drawing.Size(102, 33);
			roundedBorder3.AllCornerRadius = 0.2F;
			roundedBorder3.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
			cellStyle13.Border = roundedBorder3;
			cellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle13.Padding = new System.Windows.Forms.Padding(0, 0, 0, 5);
			cellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell8.Style = cellStyle13;
			this.summaryCell8.TabIndex = 1;
			// 
			// summaryCell9
			// 
			mathStatistics4.CellName = "summaryCell4";
			mathStatistics4.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Min;
			this.summaryCell9.Calculation = mathStatistics4;
			this.summaryCell9.Location = new System.Drawing.Point(476, 10);
			this.summaryCell9.Name = "summaryCell9";
			this.summaryCell9.Size = new System.Drawing.Size(102, 33);
			roundedBorder4.AllCornerRadius = 0.2F;
			roundedBorder4.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
			cellStyle14.Border = roundedBorder4;
			cellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle14.Padding = new System.Windows.Forms.Padding(0, 0, 0, 5);
			cellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell9.Style = cellStyle14;
			this.summaryCell9.TabIndex = 3;
			// 
			// summaryCell10
			// 
			mathStatistics5.CellName = "summaryCell5";
			mathStatistics5.StatisticsType = GrapeCity.Win.MultiRow.StatisticsType.Max;
			this.summaryCell10.Calculation = mathStatistics5;
			this.summaryCell10.Location = new System.Drawing.Point(581, 10);
			this.summaryCell10.Name = "summaryCell10";
			this.summaryCell10.Size = new System.Drawing.Size(112, 33);
			roundedBorder5.AllCornerRadius = 0.2F;
			roundedBorder5.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
			cellStyle15.Border = roundedBorder5;
			cellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off;
			cellStyle15.Padding = new System.Windows.Forms.Padding(0, 0, 0, 5);
			cellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight;
			this.summaryCell10.Style = cellStyle15;
			this.summaryCell10.TabIndex = 4;
			// 
			// labelCell1
			// 
			this.labelCell1.Location = new System.Drawing.Point(166, 1);
			this.labelCell1.Name = "labelCell1";
			this.labelCell1.Size = new System.Drawing.Size(28, 17);
			cellStyle16.BackColor = System.Drawing.SystemColors.Control;
			cellStyle16.Border = border1;
			cellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell1.Style = cellStyle16;
			this.labelCell1.TabIndex = 5;
			this.labelCell1.Value = "Sum";
			// 
			// labelCell2
			// 
			this.labelCell2.Location = new System.Drawing.Point(271, 1);
			this.labelCell2.Name = "labelCell2";
			this.labelCell2.Size = new System.Drawing.Size(37, 17);
			cellStyle17.BackColor = System.Drawing.SystemColors.Control;
			cellStyle17.Border = border2;
			cellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell2.Style = cellStyle17;
			this.labelCell2.TabIndex = 6;
			this.labelCell2.Value = "Count";
			// 
			// labelCell3
			// 
			this.labelCell3.Location = new System.Drawing.Point(376, 1);
			this.labelCell3.Name = "labelCell3";
			this.labelCell3.Size = new System.Drawing.Size(51, 17);
			cellStyle18.BackColor = System.Drawing.SystemColors.Control;
			cellStyle18.Border = border3;
			cellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell3.Style = cellStyle18;
			this.labelCell3.TabIndex = 7;
			this.labelCell3.Value = "Average";
			// 
			// labelCell4
			// 
			this.labelCell4.Location = new System.Drawing.Point(481, 1);
			this.labelCell4.Name = "labelCell4";
			this.labelCell4.Size = new System.Drawing.Size(30, 17);
			cellStyle19.BackColor = System.Drawing.SystemColors.Control;
			cellStyle19.Border = border4;
			cellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell4.Style = cellStyle19;
			this.labelCell4.TabIndex = 8;
			this.labelCell4.Value = "Min";
			// 
			// labelCell5
			// 
			this.labelCell5.Location = new System.Drawing.Point(586, 1);
			this.labelCell5.Name = "labelCell5";
			this.labelCell5.Size = new System.Drawing.Size(33, 17);
			cellStyle20.BackColor = System.Drawing.SystemColors.Control;
			cellStyle20.Border = border5;
			cellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell5.Style = cellStyle20;
			this.labelCell5.TabIndex = 9;
			this.labelCell5.Value = "Max";
			// 
			// ColumnFooters
			// 
			this.ColumnFooters.AddRange(new GrapeCity.Win.MultiRow.ColumnFooterSection[] {
																							 this.columnFooterSection1});
			// 
			// ColumnFootersDefaultHeaderCellStyle
			// 
			cellStyle21.BackColor = System.Drawing.SystemColors.Control;
			cellStyle21.Border = border6;
			cellStyle21.DisabledBackColor = System.Drawing.SystemColors.Control;
			cellStyle21.DisabledForeColor = System.Drawing.SystemColors.GrayText;
			cellStyle21.Font = new System.Drawing.Font("SimSun", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle21.ForeColor = System.Drawing.SystemColors.WindowText;
			cellStyle21.Format = "";
			cellStyle21.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal;
			cellStyle21.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Simple;
			cellStyle21.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle21.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			cellStyle21.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disable;
			cellStyle21.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Round;
			cellStyle21.Margin = new System.Windows.Forms.Padding(0);
			cellStyle21.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle21.Padding = new System.Windows.Forms.Padding(0);
			cellStyle21.PatternColor = System.Drawing.SystemColors.WindowText;
			cellStyle21.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.UserDefined;
			cellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			cellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			cellStyle21.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Round;
			cellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle21.TextAngle = 0F;
			cellStyle21.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal;
			cellStyle21.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
			cellStyle21.TextIndent = 0;
			cellStyle21.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle21.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle21.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.ColumnFootersDefaultHeaderCellStyle = cellStyle21;
			// 
			// ColumnHeaders
			// 
			this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
																							 this.columnHeaderSection1});
			// 
			// ColumnHeadersDefaultHeaderCellStyle
			// 
			cellStyle22.BackColor = System.Drawing.SystemColors.Control;
			cellStyle22.Border = border7;
			cellStyle22.DisabledBackColor = System.Drawing.SystemColors.Control;
			cellStyle22.DisabledForeColor = System.Drawing.SystemColors.GrayText;
			cellStyle22.Font = new System.Drawing.Font("SimSun", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle22.ForeColor = System.Drawing.SystemColors.WindowText;
			cellStyle22.Format = "";
			cellStyle22.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal;
			cellStyle22.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Simple;
			cellStyle22.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle22.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			cellStyle22.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disable;
			cellStyle22.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Round;
			cellStyle22.Margin = new System.Windows.Forms.Padding(0);
			cellStyle22.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle22.Padding = new System.Windows.Forms.Padding(0);
			cellStyle22.PatternColor = System.Drawing.SystemColors.WindowText;
			cellStyle22.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.UserDefined;
			cellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			cellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			cellStyle22.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Round;
			cellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle22.TextAngle = 0F;
			cellStyle22.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal;
			cellStyle22.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
			cellStyle22.TextIndent = 0;
			cellStyle22.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle22.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle22.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.ColumnHeadersDefaultHeaderCellStyle = cellStyle22;
			// 
			// RowsDefaultHeaderCellStyle
			// 
			cellStyle23.BackColor = System.Drawing.SystemColors.Control;
			cellStyle23.Border = border8;
			cellStyle23.DisabledBackColor = System.Drawing.SystemColors.Control;
			cellStyle23.DisabledForeColor = System.Drawing.SystemColors.GrayText;
			cellStyle23.Font = new System.Drawing.Font("SimSun", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle23.ForeColor = System.Drawing.SystemColors.WindowText;
			cellStyle23.Format = "";
			cellStyle23.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal;
			cellStyle23.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Simple;
			cellStyle23.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle23.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			cellStyle23.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disable;
			cellStyle23.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Round;
			cellStyle23.Margin = new System.Windows.Forms.Padding(0);
			cellStyle23.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle23.Padding = new System.Windows.Forms.Padding(0);
			cellStyle23.PatternColor = System.Drawing.SystemColors.WindowText;
			cellStyle23.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.UserDefined;
			cellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			cellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			cellStyle23.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Round;
			cellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle23.TextAngle = 0F;
			cellStyle23.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal;
			cellStyle23.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
			cellStyle23.TextIndent = 0;
			cellStyle23.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle23.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle23.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.RowsDefaultHeaderCellStyle = cellStyle23;
			this.Width = 693;

		}
#endregion
	}
}
