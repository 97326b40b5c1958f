/*
 * Builds a MultiRow template whose single row stacks ten label and textbox pairs. Each textbox
 * carries one validator, and that validator reports failures through a LineNotify action on cell
 * validating and end edit. Row header labels sit at x 0 with width 123, and textboxes sit at x 123
 * with width 286. Each pair is 28 high, so ten pairs make the row height of 280.
 */
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Behavior
{
	[ToolboxItem(true)]
	public sealed class ValidationTemplate : Template
	{
		public ValidationTemplate()
		{
			// Creates every cell and validator and attaches them, so the constructor must call it
			// before the template is used.
			InitializeComponent();
		}

		protected override void Dispose(bool disposing)
		{
			// InitializeComponent does not assign components, so this check keeps Dispose from
			// touching a null container.
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}


		#region Designer

		private global::System.ComponentModel.IContainer components;
		/// <summary>
		/// The compare cell validator finds this cell by its Name "_range", so renaming it breaks
		/// that comparison.
		/// </summary>
		private global::GrapeCity.Win.MultiRow.TextBoxCell _range;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _includeList;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _requiredType;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _requiredField;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _excludeList;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _compareValue;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _compareCell;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _pairChar;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _surrogateChar;
		private global::GrapeCity.Win.MultiRow.TextBoxCell _regularExpression;
		/// <summary>
		/// Each label sits at y = 28 × (n − 1), so rowHeaderCell7 is at y 168, beside _compareCell.
		/// </summary>
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell2;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell3;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell4;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell5;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell6;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell7;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell8;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell9;
		private global::GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell10;
		/// <summary>
		/// Holds two header cells, 25 high, whose widths of 123 and 286 add up to the template
		/// Width of 409.
		/// </summary>
		private global::GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
		private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
		private global::GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;

		/// <summary>
		/// InitializeComponent : RangeValidator,IncludeListValidator,RequiredTypeValidator,RequiredFieldValidator,ExcludeListValidator,CompareValueValidator,CompareCellValidator,PairCharValidator,SurrogateCharValidator,RegularExpressionValidator
		/// </summary>
		private void InitializeComponent()
		{
			global::GrapeCity.Win.MultiRow.RangeValidator rangeValidator1 = new global::GrapeCity.Win.MultiRow.RangeValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify1 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.IncludeListValidator includeListValidator1 = new global::GrapeCity.Win.MultiRow.IncludeListValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify2 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.RequiredTypeValidator requiredTypeValidator1 = new global::GrapeCity.Win.MultiRow.RequiredTypeValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify3 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.RequiredFieldValidator requiredFieldValidator1 = new global::GrapeCity.Win.MultiRow.RequiredFieldValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify4 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.ExcludeListValidator excludeListValidator1 = new global::GrapeCity.Win.MultiRow.ExcludeListValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify5 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.CompareValueValidator compareValueValidator1 = new global::GrapeCity.Win.MultiRow.CompareValueValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify6 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.CompareCellValidator compareCellValidator1 = new global::GrapeCity.Win.MultiRow.CompareCellValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify7 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.PairCharValidator pairCharValidator1 = new global::GrapeCity.Win.MultiRow.PairCharValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify8 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.SurrogateCharValidator surrogateCharValidator1 = new global::GrapeCity.Win.MultiRow.SurrogateCharValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify9 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.RegularExpressionValidator regularExpressionValidator1 = new global::GrapeCity.Win.MultiRow.RegularExpressionValidator();
			global::GrapeCity.Win.MultiRow.LineNotify lineNotify10 = new global::GrapeCity.Win.MultiRow.LineNotify();
			global::GrapeCity.Win.MultiRow.CellStyle cellStyle1 = new global::GrapeCity.Win.MultiRow.CellStyle();
			global::GrapeCity.Win.MultiRow.Border border1 = new global::GrapeCity.Win.MultiRow.Border();
			global::GrapeCity.Win.MultiRow.CellStyle cellStyle2 = new global::GrapeCity.Win.MultiRow.CellStyle();
			global::GrapeCity.Win.MultiRow.Border border2 = new global::GrapeCity.Win.MultiRow.Border();
			this._range = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._includeList = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._requiredType = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._requiredField = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._excludeList = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._compareValue = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._compareCell = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._pairChar = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._surrogateChar = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this._regularExpression = new global::GrapeCity.Win.MultiRow.TextBoxCell();
			this.rowHeaderCell1 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell2 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell3 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell4 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell5 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell6 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell7 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell8 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell9 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.rowHeaderCell10 = new global::GrapeCity.Win.MultiRow.RowHeaderCell();
			this.columnHeaderSection1 = new global::GrapeCity.Win.MultiRow.ColumnHeaderSection();
			this.columnHeaderCell1 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
			this.columnHeaderCell2 = new global::GrapeCity.Win.MultiRow.ColumnHeaderCell();
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell1);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._range);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell2);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._includeList);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell3);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._requiredType);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell4);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._requiredField);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell5);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._excludeList);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell6);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._compareValue);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell7);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._compareCell);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell8);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._pairChar);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell9);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._surrogateChar);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this.rowHeaderCell10);
			((global::GrapeCity.Win.MultiRow.Section)this.Row).Cells.Add(this._regularExpression);
			this.Row.Height = 280;
			this._range.Location = new System.Drawing.Point(123, 0);
			this._range.Name = "_range";
			this._range.Size = new System.Drawing.Size(286, 28);
			this._range.TabIndex = 1;
			lineNotify1.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(rangeValidator1.Actions)).Add(lineNotify1);
			rangeValidator1.MaxValue = new decimal(new int[] {
								1000,
								0,
								0,
								0});
			rangeValidator1.MinValue = new decimal(new int[] {
								1,
								0,
								0,
								0});
			rangeValidator1.RequiredType = typeof(decimal);
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._range.Validators)).Add(rangeValidator1);
			this._range.Value = "(Input numbers between 1 and 1000)";
			this._includeList.Location = new System.Drawing.Point(123, 28);
			this._includeList.Name = "_includeList";
			this._includeList.Size = new System.Drawing.Size(286, 28);
			this._includeList.TabIndex = 3;
			lineNotify2.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(includeListValidator1.Actions)).Add(lineNotify2);
			includeListValidator1.Candidates = new string[] {
					"One",
					"Two",
					"Three",
					"Four",
					"Five",
					"Six",
					"Seven",
					"Eight",
					"Nine",
					"Ten"};
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._includeList.Validators)).Add(includeListValidator1);
			this._includeList.Value = "(Input number strings from \'One\' to \'Ten\')";
			this._requiredType.Location = new System.Drawing.Point(123, 56);
			this._requiredType.Name = "_requiredType";
			this._requiredType.Size = new System.Drawing.Size(286, 28);
			this._requiredType.TabIndex = 5;
			lineNotify3.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(requiredTypeValidator1.Actions)).Add(lineNotify3);
			requiredTypeValidator1.RequiredType = typeof(decimal);
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._requiredType.Validators)).Add(requiredTypeValidator1);
			this._requiredType.Value = "(Input a decimal number)";
			this._requiredField.Location = new System.Drawing.Point(123, 84);
			this._requiredField.Name = "_requiredField";
			this._requiredField.Size = new System.Drawing.Size(286, 28);
			this._requiredField.TabIndex = 7;
			lineNotify4.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(requiredFieldValidator1.Actions)).Add(lineNotify4);
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._requiredField.Validators)).Add(requiredFieldValidator1);
			this._requiredField.Value = "(Check null Value)";
			this._excludeList.Location = new System.Drawing.Point(123, 112);
			this._excludeList.Name = "_excludeList";
			this._excludeList.Size = new System.Drawing.Size(286, 28);
			this._excludeList.TabIndex = 9;
			lineNotify5.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(excludeListValidator1.Actions)).Add(lineNotify5);
			excludeListValidator1.Candidates = new string[] {
					"One",
					"Two",
					"Three",
					"Four",
					"Five",
					"Six",
					"Seven",
					"Eight",
					"Nine",
					"Ten"};
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._excludeList.Validators)).Add(excludeListValidator1);
			this._excludeList.Value = "(Input number strings Not from \'One\' to \'Ten\')";
			this._compareValue.Location = new System.Drawing.Point(123, 140);
			this._compareValue.Name = "_compareValue";
			this._compareValue.Size = new System.Drawing.Size(286, 28);
			this._compareValue.TabIndex = 11;
			lineNotify6.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(compareValueValidator1.Actions)).Add(lineNotify6);
			compareValueValidator1.ComparedValue = new decimal(new int[] {
								10,
								0,
								0,
								0});
			compareValueValidator1.DifferenceValue = new decimal(new int[] {
								0,
								0,
								0,
								0});
			compareValueValidator1.RequiredType = typeof(decimal);
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._compareValue.Validators)).Add(compareValueValidator1);
			this._compareValue.Value = "(Input numbers bigger than 10)";
			this._compareCell.Location = new System.Drawing.Point(123, 168);
			this._compareCell.Name = "_compareCell";
			this._compareCell.Size = new System.Drawing.Size(286, 28);
			this._compareCell.TabIndex = 13;
			lineNotify7.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(compareCellValidator1.Actions)).Add(lineNotify7);
			compareCellValidator1.ComparedCellName = "_range";
			compareCellValidator1.DifferenceValue = new decimal(new int[] {
								0,
								0,
								0,
								0});
			compareCellValidator1.RequiredType = typeof(decimal);
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._compareCell.Validators)).Add(compareCellValidator1);
			this._compareCell.Value = "(Input numbers bigger the value of the top cell)";
			this._pairChar.Location = new System.Drawing.Point(123, 196);
			this._pairChar.Name = "_pairChar";
			this._pairChar.Size = new System.Drawing.Size(286, 28);
			this._pairChar.TabIndex = 15;
			lineNotify8.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(pairCharValidator1.Actions)).Add(lineNotify8);
			pairCharValidator1.PairChars.Add(new global::GrapeCity.Win.MultiRow.PairChar('(', ')'));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._pairChar.Validators)).Add(pairCharValidator1);
			this._pairChar.Value = "(\'(\' and \')\' must match pair)";
			this._surrogateChar.Location = new System.Drawing.Point(123, 224);
			this._surrogateChar.Name = "_surrogateChar";
			this._surrogateChar.Size = new System.Drawing.Size(286, 28);
			this._surrogateChar.TabIndex = 17;
			lineNotify9.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(surrogateCharValidator1.Actions)).Add(lineNotify9);
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._surrogateChar.Validators)).Add(surrogateCharValidator1);
			this._surrogateChar.Value = "Input a surrogote char";
			this._regularExpression.Location = new System.Drawing.Point(123, 252);
			this._regularExpression.Name = "_regularExpression";
			this._regularExpression.Size = new System.Drawing.Size(286, 28);
			this._regularExpression.TabIndex = 19;
			lineNotify10.DoActionReason = ((global::GrapeCity.Win.MultiRow.ValidateReasons)((global::GrapeCity.Win.MultiRow.ValidateReasons.CellValidating | global::GrapeCity.Win.MultiRow.ValidateReasons.EndEdit)));
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidateAction>)(regularExpressionValidator1.Actions)).Add(lineNotify10);
			regularExpressionValidator1.Expression = "http(s)?://([\\w-]+\\.)+[\\w-]+(/[\\w- ./?%&=]*)?";
			((System.Collections.ObjectModel.Collection<global::GrapeCity.Win.MultiRow.CellValidator>)(this._regularExpression.Validators)).Add(regularExpressionValidator1);
			this._regularExpression.Value = "Input an Internet URL";
			this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.rowHeaderCell1.Name = "rowHeaderCell1";
			this.rowHeaderCell1.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell1.ShowIndicator = false;
			this.rowHeaderCell1.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell1.TabIndex = 0;
			this.rowHeaderCell1.Value = "RangeValidator";
			this.rowHeaderCell1.ValueFormat = "";
			this.rowHeaderCell2.Location = new System.Drawing.Point(0, 28);
			this.rowHeaderCell2.Name = "rowHeaderCell2";
			this.rowHeaderCell2.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell2.ShowIndicator = false;
			this.rowHeaderCell2.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell2.TabIndex = 2;
			this.rowHeaderCell2.Value = "IncludeListValidator";
			this.rowHeaderCell2.ValueFormat = "";
			this.rowHeaderCell3.Location = new System.Drawing.Point(0, 56);
			this.rowHeaderCell3.Name = "rowHeaderCell3";
			this.rowHeaderCell3.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell3.ShowIndicator = false;
			this.rowHeaderCell3.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell3.TabIndex = 4;
			this.rowHeaderCell3.Value = "RequiredTypeValidator";
			this.rowHeaderCell3.ValueFormat = "";
			this.rowHeaderCell4.Location = new System.Drawing.Point(0, 84);
			this.rowHeaderCell4.Name = "rowHeaderCell4";
			this.rowHeaderCell4.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell4.ShowIndicator = false;
			this.rowHeaderCell4.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell4.TabIndex = 6;
			this.rowHeaderCell4.Value = "RequiredFieldValidator";
			this.rowHeaderCell4.ValueFormat = "";
			this.rowHeaderCell5.Location = new System.Drawing.Point(0, 112);
			this.rowHeaderCell5.Name = "rowHeaderCell5";
			this.rowHeaderCell5.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell5.ShowIndicator = false;
			this.rowHeaderCell5.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell5.TabIndex = 8;
			this.rowHeaderCell5.Value = "ExcludeListValidator";
			this.rowHeaderCell5.ValueFormat = "";
			this.rowHeaderCell6.Location = new System.Drawing.Point(0, 140);
			this.rowHeaderCell6.Name = "rowHeaderCell6";
			this.rowHeaderCell6.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell6.ShowIndicator = false;
			this.rowHeaderCell6.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell6.TabIndex = 10;
			this.rowHeaderCell6.Value = "CompareValueValidator";
			this.rowHeaderCell6.ValueFormat = "";
			this.rowHeaderCell7.Location = new System.Drawing.Point(0, 168);
			this.rowHeaderCell7.Name = "rowHeaderCell7";
			this.rowHeaderCell7.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell7.ShowIndicator = false;
			this.rowHeaderCell7.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell7.TabIndex = 12;
			this.rowHeaderCell7.Value = "CompareCellValidator";
			this.rowHeaderCell7.ValueFormat = "";
			this.rowHeaderCell8.Location = new System.Drawing.Point(0, 196);
			this.rowHeaderCell8.Name = "rowHeaderCell8";
			this.rowHeaderCell8.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell8.ShowIndicator = false;
			this.rowHeaderCell8.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell8.TabIndex = 14;
			this.rowHeaderCell8.Value = "PairCharValidator";
			this.rowHeaderCell8.ValueFormat = "";
			this.rowHeaderCell9.Location = new System.Drawing.Point(0, 224);
			this.rowHeaderCell9.Name = "rowHeaderCell9";
			this.rowHeaderCell9.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell9.ShowIndicator = false;
			this.rowHeaderCell9.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell9.TabIndex = 16;
			this.rowHeaderCell9.Value = "SurrogateCharValidator";
			this.rowHeaderCell9.ValueFormat = "";
			this.rowHeaderCell10.Location = new System.Drawing.Point(0, 252);
			this.rowHeaderCell10.Name = "rowHeaderCell10";
			this.rowHeaderCell10.SelectionMode = global::GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRowIsolation;
			this.rowHeaderCell10.ShowIndicator = false;
			this.rowHeaderCell10.Size = new System.Drawing.Size(123, 28);
			this.rowHeaderCell10.TabIndex = 18;
			this.rowHeaderCell10.Value = "RegularExpressionValidator";
			this.rowHeaderCell10.ValueFormat = "";
			((global::GrapeCity.Win.MultiRow.Section)this.columnHeaderSection1).Cells.Add(this.columnHeaderCell1);
			((global::GrapeCity.Win.MultiRow.Section)this.columnHeaderSection1).Cells.Add(this.columnHeaderCell2);
			((global::GrapeCity.Win.MultiRow.Section)this.columnHeaderSection1).Height = 25;
			this.columnHeaderSection1.Name = "columnHeaderSection1";
			this.columnHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.columnHeaderCell1.Name = "columnHeaderCell1";
			this.columnHeaderCell1.Size = new System.Drawing.Size(123, 25);
			this.columnHeaderCell1.TabIndex = 0;
			this.columnHeaderCell1.Value = "Validators";
			this.columnHeaderCell2.Location = new System.Drawing.Point(123, 0);
			this.columnHeaderCell2.Name = "columnHeaderCell2";
			this.columnHeaderCell2.Size = new System.Drawing.Size(286, 25);
			this.columnHeaderCell2.TabIndex = 1;
			this.columnHeaderCell2.Value = "Input values that meet the conditions";
			((global::GrapeCity.Win.MultiRow.ColumnHeaderSectionCollection)(this.ColumnHeaders)).AddRange(new global::GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
									this.columnHeaderSection1});
			cellStyle1.BackColor = global::System.Drawing.SystemColors.Control;
			cellStyle1.Border = border1;
			cellStyle1.DisabledBackColor = global::System.Drawing.SystemColors.Control;
			cellStyle1.DisabledForeColor = global::System.Drawing.SystemColors.GrayText;
			cellStyle1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 9F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle1.ForeColor = global::System.Drawing.SystemColors.WindowText;
			cellStyle1.Format = "";
			cellStyle1.GradientDirection = global::GrapeCity.Win.MultiRow.GradientDirection.Center;
			cellStyle1.GradientStyle = global::GrapeCity.Win.MultiRow.GradientStyle.None;
			cellStyle1.ImageAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle1.ImeMode = global::System.Windows.Forms.ImeMode.NoControl;
			cellStyle1.ImeSentenceMode = global::GrapeCity.Win.MultiRow.ImeSentenceMode.Normal;
			cellStyle1.LineAdjustment = global::GrapeCity.Win.MultiRow.LineAdjustment.None;
			cellStyle1.Margin = new System.Windows.Forms.Padding(0);
			cellStyle1.Multiline = global::GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle1.Padding = new System.Windows.Forms.Padding(0);
			cellStyle1.PatternColor = global::System.Drawing.SystemColors.WindowText;
			cellStyle1.PatternStyle = global::GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
			cellStyle1.SelectionBackColor = global::System.Drawing.SystemColors.Highlight;
			cellStyle1.SelectionForeColor = global::System.Drawing.SystemColors.HighlightText;
			cellStyle1.TextAdjustment = global::GrapeCity.Win.MultiRow.TextAdjustment.None;
			cellStyle1.TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle1.TextAngle = 0F;
			cellStyle1.TextEffect = global::GrapeCity.Win.MultiRow.TextEffect.Flat;
			cellStyle1.TextImageRelation = global::GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
			cellStyle1.TextIndent = 0;
			cellStyle1.TextVertical = global::GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle1.UseCompatibleTextRendering = global::GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle1.WordWrap = global::GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.ColumnHeadersDefaultHeaderCellStyle = cellStyle1;
			cellStyle2.BackColor = global::System.Drawing.SystemColors.Control;
			cellStyle2.Border = border2;
			cellStyle2.DisabledBackColor = global::System.Drawing.SystemColors.Control;
			cellStyle2.DisabledForeColor = global::System.Drawing.SystemColors.GrayText;
			cellStyle2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 9F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			cellStyle2.ForeColor = global::System.Drawing.SystemColors.WindowText;
			cellStyle2.Format = "";
			cellStyle2.GradientDirection = global::GrapeCity.Win.MultiRow.GradientDirection.Center;
			cellStyle2.GradientStyle = global::GrapeCity.Win.MultiRow.GradientStyle.None;
			cellStyle2.ImageAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			cellStyle2.ImeMode = global::System.Windows.Forms.ImeMode.NoControl;
			cellStyle2.ImeSentenceMode = global::GrapeCity.Win.MultiRow.ImeSentenceMode.Normal;
			cellStyle2.LineAdjustment = global::GrapeCity.Win.MultiRow.LineAdjustment.None;
			cellStyle2.Margin = new System.Windows.Forms.Padding(0);
			cellStyle2.Multiline = global::GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle2.Padding = new System.Windows.Forms.Padding(0);
			cellStyle2.PatternColor = global::System.Drawing.SystemColors.WindowText;
			cellStyle2.PatternStyle = global::GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
			cellStyle2.SelectionBackColor = global::System.Drawing.SystemColors.Highlight;
			cellStyle2.SelectionForeColor = global::System.Drawing.SystemColors.HighlightText;
			cellStyle2.TextAdjustment = global::GrapeCity.Win.MultiRow.TextAdjustment.None;
			cellStyle2.TextAlign = global::GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
			cellStyle2.TextAngle = 0F;
			cellStyle2.TextEffect = global::GrapeCity.Win.MultiRow.TextEffect.Flat;
			cellStyle2.TextImageRelation = global::GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
			cellStyle2.TextIndent = 0;
			cellStyle2.TextVertical = global::GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle2.UseCompatibleTextRendering = global::GrapeCity.Win.MultiRow.MultiRowTriState.False;
			cellStyle2.WordWrap = global::GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.RowsDefaultHeaderCellStyle = cellStyle2;
			this.Width = 409;
		}


		#endregion

	}
}
