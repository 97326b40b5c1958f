// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the validator comparing two cells of a row.
using System;
using System.Collections;
using System.Globalization;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// Compares the cell's value with the value of the cell named ComparedCellName in the same section, both turned
    /// into RequiredType when it is set. A value that is missing on either side breaks no rule.
    /// </summary>
    public partial class CompareCellValidator : CellValidator
    {
        public string ComparedCellName { get; set; }
        public ValidateComparisonOperator ComparedOperator { get; set; }
        public Type RequiredType { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            if (cell.Section == null || string.IsNullOrEmpty(ComparedCellName)) return true;
            object value = cell.Value;
            object compared = cell.Section.Cells[ComparedCellName].Value;
            if (value == null || compared == null) return true;
            if (RequiredType != null)
            {
                try
                {
                    value = Convert.ChangeType(value, RequiredType, CultureInfo.CurrentCulture);
                    compared = Convert.ChangeType(compared, RequiredType, CultureInfo.CurrentCulture);
                }
                catch (Exception e) when (e is InvalidCastException || e is FormatException || e is OverflowException)
                {
                    return false;
                }
            }
            int order = Comparer.Default.Compare(value, compared);
            switch (ComparedOperator)
            {
                case ValidateComparisonOperator.GreaterThanOrEqual: return order >= 0;
                default: return true;
            }
        }
    }

    public enum ValidateComparisonOperator
    {
        GreaterThanOrEqual = 0,
    }
}
