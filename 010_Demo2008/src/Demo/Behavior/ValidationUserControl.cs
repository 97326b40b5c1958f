/*
 * Turns a one-row MultiRow grid into a validation demo: on load it applies ValidationTemplate, and
 * each Apply click gives every text box cell in that row a new validator picked by the cell's
 * name. Each validator gets the notify and focus actions whose check boxes are ticked, and every
 * action shares one reason mask built from the reason check boxes. The check boxes are read only
 * when Apply is clicked, so changing them has no effect until the next click.
 */
using System;
using GrapeCity.Win.MultiRow;

namespace Demo.Behavior
{
	public partial class ValidationUserControl : DemoBaseUserControl
	{
		public ValidationUserControl()
		{
			InitializeComponent();
		}
		private void ValidationUserControl_Load(object sender, EventArgs e)
		{
			this.gcMultiRow1.Template = new ValidationTemplate();
			// Exactly one fixed row is kept, with no new-row line, so button1_Click can always
			// read Rows[0].
			this.gcMultiRow1.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.gcMultiRow1.AllowUserToAddRows = false;
			this.gcMultiRow1.RowCount = 1;
		}

		private void button1_Click(object sender, EventArgs e)
		{
			// Only this single row is scanned; cells that are not text boxes keep whatever
			// validators they already have.
			Section section = this.gcMultiRow1.Rows[0];
			foreach (Cell cell in section.Cells)
			{
				if (cell is TextBoxCell)
				{
					AddValidator(cell);
				}
			}
		}
		private CellValidator CreateCellValidator(Cell cell)
		{
			// The case labels must match the cell names set in ValidationTemplate; any other name
			// gets null.
			switch (cell.Name)
			{
				case "_range":
					RangeValidator rangeValidator = new RangeValidator();
					// Input is read as decimal and checked against the bounds 1 and 1000, so 1500
					// or a non-number fails.
					rangeValidator.RequiredType = typeof(decimal);
					rangeValidator.MaxValue = (decimal)1000;
					rangeValidator.MinValue = (decimal)1;
					return rangeValidator;

				case "_includeList":
					IncludeListValidator includeListValidator = new IncludeListValidator();
					includeListValidator.Candidates = new string[] {
						"One",
						"Two",
						"Three",
						"Four",
						"Five",
						"Six",
						"Seven",
						"Eight",
						"Nine",
						"Ten"
					};
					return includeListValidator;

				case "_requiredType":
					RequiredTypeValidator requiredTypeValidator = new RequiredTypeValidator();
					requiredTypeValidator.RequiredType = typeof(decimal);
					return requiredTypeValidator;

				case "_requiredField":
					return new RequiredFieldValidator();

				case "_excludeList":
					ExcludeListValidator excludeListValidator = new ExcludeListValidator();
					excludeListValidator.Candidates = new string[] {
						"One",
						"Two",
						"Three",
						"Four",
						"Five",
						"Six",
						"Seven",
						"Eight",
						"Nine",
						"Ten"
					};
					return excludeListValidator;

				case "_compareValue":
					CompareValueValidator compareValueValidator = new CompareValueValidator();
					compareValueValidator.ComparedOperator = ValidateComparisonOperator.LessThan;
					// With LessThan and 10, an entry of 9 passes and 10 or 12 fails.
					compareValueValidator.ComparedValue = 10;
					return compareValueValidator;

				case "_compareCell":
					CompareCellValidator compareCellValidator = new CompareCellValidator();
					compareCellValidator.ComparedOperator = ValidateComparisonOperator.LessThan;
					// Compares this cell against the current value of the cell named "_range", so
					// changing that cell's name in the template breaks the link.
					compareCellValidator.ComparedCellName = "_range";
					return compareCellValidator;

				case "_pairChar":
					PairCharValidator pairCharValidator = new PairCharValidator();
					// Any default pairs are removed first, so only round brackets are checked for
					// balance.
					pairCharValidator.PairChars.Clear();
					pairCharValidator.PairChars.Add(new PairChar('(', ')'));
					return pairCharValidator;

				case "_surrogateChar":
					return new SurrogateCharValidator();

				case "_regularExpression":
					RegularExpressionValidator regularExpressionValidator = new RegularExpressionValidator();
					// Requires "http" or "https", then "://", then dot-separated labels of word
					// characters or hyphens, with an optional path beginning with "/".
					regularExpressionValidator.Expression = @"http(s)?://([\w-]+\.)+[\w-]+(/[\w- ./?%&=]*)?";
					return regularExpressionValidator;

				default:
					return null;
			}
		}
		private void AddValidator(Cell cell)
		{
			CellValidator validator = CreateCellValidator(cell);
			// Actions are attached before the validator is added; Clear makes a repeated Apply
			// replace the old validator instead of adding a second one.
			AddActions(validator.Actions);
			cell.Validators.Clear();
			cell.Validators.Add(validator);
		}
		private void AddActions(ValidateActionCollection actions)
		{
			// Actions are added in check box order, and an unticked box adds nothing.
			if (lineNotify.Checked)
			{
				actions.Add(CreateLineNotify());
			}
			if (cellStyleNotify.Checked)
			{
				actions.Add(CreateCellStyleNotify());
			}
			if (iconNotify.Checked)
			{
				actions.Add(CreateIconNotify());
			}
			if (soundNotify.Checked)
			{
				actions.Add(CreateSoundNotify());
			}
			if (tipNotify.Checked)
			{
				actions.Add(CreateTipNotfy());
			}
			if (focusProcess.Checked)
			{
				actions.Add(CreateFocusProcess());
			}
		}
		private LineNotify CreateLineNotify()
		{
			LineNotify action = new LineNotify();
			// When no reason box is ticked, DoActionReason keeps the action's own default instead
			// of being set to None.
			if (GetValidateReasons() != ValidateReasons.None)
			{
				action.DoActionReason = GetValidateReasons();
			}
			return action;
		}
		private CellStyleNotify CreateCellStyleNotify()
		{
			CellStyleNotify action = new CellStyleNotify();
			if (GetValidateReasons() != ValidateReasons.None)
			{
				action.DoActionReason = GetValidateReasons();
			}
			// Makes sure a style object exists before its BackColor is set to red.
			if (action.InvalidCellStyle == null)
			{
				action.InvalidCellStyle = new CellStyle();
			}
			action.InvalidCellStyle.BackColor = System.Drawing.Color.Red;
			return action;
		}
		private IconNotify CreateIconNotify()
		{
			IconNotify action = new IconNotify();
			if (GetValidateReasons() != ValidateReasons.None)
			{
				action.DoActionReason = GetValidateReasons();
			}
			action.IconTip = "Invalid value.";
			return action;
		}
		private SoundNotify CreateSoundNotify()
		{
			SoundNotify action = new SoundNotify();
			if (GetValidateReasons() != ValidateReasons.None)
			{
				action.DoActionReason = GetValidateReasons();
			}
			return action;
		}
		private TipNotify CreateTipNotfy()
		{
			TipNotify action = new TipNotify();
			if (GetValidateReasons() != ValidateReasons.None)
			{
				action.DoActionReason = GetValidateReasons();
			}
			action.ToolTipText = "Invalid value.";
			return action;
		}
		private FocusProcess CreateFocusProcess()
		{
			FocusProcess action = new FocusProcess();
			if (GetValidateReasons() != ValidateReasons.None)
			{
				action.DoActionReason = GetValidateReasons();
			}
			// Keeps focus in the cell while its value is invalid.
			action.PreventFocusLeave = true;
			return action;
		}
		private ValidateReasons GetValidateReasons()
		{
			// Flags are combined with OR; with the boxes' default ticks the mask is CellValidating
			// | EditedFormattedValueChanged.
			ValidateReasons reasons = ValidateReasons.None;
			// CellValidating
			if (cellValidating.Checked)
			{
				reasons |= ValidateReasons.CellValidating;
			}
			// CancelRow
			if (cancelRow.Checked)
			{
				reasons |= ValidateReasons.CancelRow;
			}
			// RowValidating
			if (rowValidating.Checked)
			{
				reasons |= ValidateReasons.RowValidating;
			}
			// EndEdit
			if (endEdit.Checked)
			{
				reasons |= ValidateReasons.EndEdit;
			}
			// CancelEdit
			if (cancelEdit.Checked)
			{
				reasons |= ValidateReasons.CancelEdit;
			}
			if (editedFormattedValueChanged.Checked)
			{
				reasons |= ValidateReasons.EditedFormattedValueChanged;
			}
			return reasons;
		}
	}
}
