// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: cell validators and the actions that tell of an invalid value.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Media;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>The actions of a validator.</summary>
    public partial class ValidateActionCollection : CellValidateActionCollection
    {
    }

    public abstract partial class CellValidator
    {
        /// <summary>The type the value must convert to (null: any).</summary>
        public Type RequiredType { get; set; }

        /// <summary>Whether a value (the cell's, or one being edited) keeps the rule.</summary>
        internal virtual bool IsValidValue(object value, Cell cell)
        {
            return IsValid(cell);
        }

        /// <summary>The value as RequiredType; false when it doesn't convert. Empty values convert to null.</summary>
        internal bool TryConvert(object value, out object converted)
        {
            converted = value;
            if (value == null || value is DBNull || (value is string && (string)value == "")) { converted = null; return true; }
            if (RequiredType == null) return true;
            try
            {
                converted = value is string
                    ? System.ComponentModel.TypeDescriptor.GetConverter(RequiredType).ConvertFromString(null, CultureInfo.CurrentCulture, (string)value)
                    : Convert.ChangeType(value, RequiredType, CultureInfo.CurrentCulture);
                return true;
            }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException || e is ArgumentException || e is NotSupportedException)
            {
                return false;
            }
        }

        internal static int Compare(object a, object b)
        {
            decimal? x = CalculationBase.ToNumber(a), y = CalculationBase.ToNumber(b);
            if (x != null && y != null) return x.Value.CompareTo(y.Value);
            if (a != null && b != null && a.GetType() == b.GetType() && a is IComparable) return ((IComparable)a).CompareTo(b);
            return string.Compare(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCulture);
        }

        internal static bool Meets(int comparison, ValidateComparisonOperator op)
        {
            switch (op)
            {
                case ValidateComparisonOperator.Equal: return comparison == 0;
                case ValidateComparisonOperator.NotEqual: return comparison != 0;
                case ValidateComparisonOperator.GreaterThan: return comparison > 0;
                case ValidateComparisonOperator.GreaterThanOrEqual: return comparison >= 0;
                case ValidateComparisonOperator.LessThan: return comparison < 0;
                default: return comparison <= 0;
            }
        }
    }

    /// <summary>Valid between MinValue and MaxValue, both included; empty is valid.</summary>
    public partial class RangeValidator : CellValidator
    {
        public object MinValue { get; set; }
        public object MaxValue { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            object v;
            if (!TryConvert(value, out v)) return false;
            if (v == null) return true;
            return (MinValue == null || Compare(v, MinValue) >= 0) && (MaxValue == null || Compare(v, MaxValue) <= 0);
        }
    }

    /// <summary>Valid when the text is one of the Candidates (or empty).</summary>
    public partial class IncludeListValidator : CellValidator
    {
        public string[] Candidates { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            string text = Convert.ToString(value, CultureInfo.CurrentCulture);
            return string.IsNullOrEmpty(text) || (Candidates ?? new string[0]).Contains(text);
        }
    }

    /// <summary>Valid when the text is none of the Candidates.</summary>
    public partial class ExcludeListValidator : CellValidator
    {
        public string[] Candidates { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            string text = Convert.ToString(value, CultureInfo.CurrentCulture);
            return string.IsNullOrEmpty(text) || !(Candidates ?? new string[0]).Contains(text);
        }
    }

    /// <summary>Valid when the value converts to RequiredType.</summary>
    public partial class RequiredTypeValidator : CellValidator
    {
        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            object v;
            return TryConvert(value, out v);
        }
    }

    /// <summary>Valid when there is a value.</summary>
    public partial class RequiredFieldValidator : CellValidator
    {
        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            return value != null && !(value is DBNull) && Convert.ToString(value, CultureInfo.CurrentCulture) != "";
        }
    }

    /// <summary>Valid when the value compares to ComparedValue (plus DifferenceValue) as ComparedOperator says.</summary>
    public partial class CompareValueValidator : CellValidator
    {
        public ValidateComparisonOperator ComparedOperator { get; set; }
        public object ComparedValue { get; set; }
        public decimal DifferenceValue { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            object v;
            if (!TryConvert(value, out v)) return false;
            if (v == null) return true;
            object target = ComparedValue;
            decimal? number = CalculationBase.ToNumber(target);
            if (number != null) target = number.Value + DifferenceValue;
            return Meets(Compare(v, target), ComparedOperator);
        }
    }

    public partial struct PairChar
    {
        public PairChar(char left, char right)
        {
            Left = left;
            Right = right;
        }

        public char Left { get; private set; }
        public char Right { get; private set; }
    }

    /// <summary>Valid when every opening character of PairChars is closed, in order.</summary>
    public partial class PairCharValidator : CellValidator
    {
        private readonly Collection<PairChar> _pairChars = new Collection<PairChar>();

        public Collection<PairChar> PairChars { get { return _pairChars; } }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            string text = Convert.ToString(value, CultureInfo.CurrentCulture) ?? "";
            var open = new System.Collections.Generic.Stack<char>();
            foreach (char c in text)
            {
                foreach (PairChar pair in _pairChars)
                {
                    if (c == pair.Left && pair.Left != pair.Right) open.Push(pair.Right);
                    else if (c == pair.Right) { if (open.Count == 0 || open.Pop() != c) return false; }
                }
            }
            return open.Count == 0;
        }
    }

    /// <summary>Valid when the text holds no surrogate characters.</summary>
    public partial class SurrogateCharValidator : CellValidator
    {
        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            string text = Convert.ToString(value, CultureInfo.CurrentCulture) ?? "";
            return !text.Any(char.IsSurrogate);
        }
    }

    /// <summary>Valid when the text matches Expression (or is empty).</summary>
    public partial class RegularExpressionValidator : CellValidator
    {
        public string Expression { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            string text = Convert.ToString(value, CultureInfo.CurrentCulture);
            return string.IsNullOrEmpty(text) || string.IsNullOrEmpty(Expression) || Regex.IsMatch(text, "^(?:" + Expression + ")$");
        }
    }

    /// <summary>Tells of an invalid value, for the reasons in DoActionReason (CellValidating unless set).</summary>
    public abstract partial class CellValidateAction
    {
        private ValidateReasons _reasons = ValidateReasons.CellValidating;

        public ValidateReasons DoActionReason
        {
            get { return _reasons; }
            set { _reasons = value; }
        }

        /// <summary>True when an invalid value keeps the focus on the cell.</summary>
        internal virtual bool KeepsFocus { get { return false; } }
    }

    /// <summary>Underlines the invalid cell.</summary>
    public partial class LineNotify : CellValidateAction
    {
        protected internal override void Notify(Cell cell, bool invalid)
        {
            // The underline is always red in this stub, unlike the library's LineNotify, which
            // takes its colour from its LineColor property.
            cell.InvalidLineColor = invalid ? Color.Red : (Color?)null;
        }
    }

    /// <summary>Draws the invalid cell with InvalidCellStyle.</summary>
    public partial class CellStyleNotify : CellValidateAction
    {
        public CellStyle InvalidCellStyle { get; set; }

        protected internal override void Notify(Cell cell, bool invalid)
        {
            cell.InvalidStyle = invalid ? InvalidCellStyle : null;
        }
    }

    /// <summary>Beeps on an invalid value.</summary>
    public partial class SoundNotify : CellValidateAction
    {
        protected internal override void Notify(Cell cell, bool invalid)
        {
            if (invalid) SystemSounds.Beep.Play();
        }
    }

    /// <summary>Shows ToolTipText in a tip by the invalid cell.</summary>
    public partial class TipNotify : CellValidateAction
    {
        public string ToolTipText { get; set; }

        protected internal override void Notify(Cell cell, bool invalid)
        {
            GcMultiRow grid = cell.GcMultiRow;
            if (grid != null) grid.ShowValidationTip(cell, invalid ? ToolTipText : null);
        }
    }

    /// <summary>Keeps the focus on the invalid cell (PreventFocusLeave).</summary>
    public partial class FocusProcess : CellValidateAction
    {
        public bool PreventFocusLeave { get; set; }

        internal override bool KeepsFocus { get { return PreventFocusLeave; } }

        protected internal override void Notify(Cell cell, bool invalid)
        {
        }
    }

    public partial class GcMultiRow
    {
        private ToolTip _validationTip;

        internal void ShowValidationTip(Cell cell, string text)
        {
            if (_validationTip == null) _validationTip = new ToolTip();
            if (text == null) { _validationTip.Hide(this); return; }
            Rectangle r = GetCellDisplayRectangle(cell);
            // The tip always stays 3000 milliseconds in this stub, unlike the library's TipNotify,
            // which sets how long it shows through its ToolTipSpan property.
            if (IsHandleCreated) _validationTip.Show(text, this, (int)(r.Left * _zoomFactor), (int)(r.Bottom * _zoomFactor), 3000);
        }

        /// <summary>Runs the cell's validators on its value for a reason; false when an action keeps the focus on it.</summary>
        internal bool Validate(Cell cell, ValidateReasons reason)
        {
            if (cell == null || cell.Validators.Count == 0) return true;
            return ValidateValue(cell, cell.Value, reason);
        }

        internal bool ValidateValue(Cell cell, object value, ValidateReasons reason)
        {
            if (cell == null || cell.Validators.Count == 0) return true;
            bool keep = true;
            foreach (CellValidator validator in cell.Validators)
            {
                bool invalid = !validator.IsValidValue(value, cell);
                foreach (CellValidateAction action in validator.Actions)
                {
                    if ((action.DoActionReason & reason) == 0) continue;
                    action.Notify(cell, invalid);
                    if (invalid && action.KeepsFocus) keep = false;
                }
            }
            Invalidate();
            return keep;
        }
    }
}
