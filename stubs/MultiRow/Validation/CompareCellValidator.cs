// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the validator comparing two cells of a row.
using System;
using System.Collections;
using System.Globalization;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// Compares the cell's value with the value of the cell named ComparedCellName in the same section, both turned
    /// into RequiredType when it is set. A value that is missing on either side breaks no rule; a value that doesn't turn into RequiredType breaks it.
    /// </summary>
    public partial class CompareCellValidator : CellValidator
    {
        public string ComparedCellName { get; set; }
        public ValidateComparisonOperator ComparedOperator { get; set; }
        /// <summary>Added to the other cell's value before comparing.</summary>
        public decimal DifferenceValue { get; set; }

        protected internal override bool IsValid(Cell cell)
        {
            return IsValidValue(cell.Value, cell);
        }

        internal override bool IsValidValue(object value, Cell cell)
        {
            if (cell.Section == null || string.IsNullOrEmpty(ComparedCellName)) return true;
            object compared = cell.Section.Cells[ComparedCellName].Value;
            if (value == null || compared == null) return true;
            if (!TryConvert(value, out value) || !TryConvert(compared, out compared)) return false;
            if (value == null || compared == null) return true;
            decimal? number = CalculationBase.ToNumber(compared);
            if (number != null && DifferenceValue != 0) compared = number.Value + DifferenceValue;
            return Meets(Compare(value, compared), ComparedOperator);
        }
    }
}
