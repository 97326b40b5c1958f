// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the summary cell.
namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// A cell whose value is its Calculation's result: an Expression over cells of its own row, or MathStatistics
    /// over all data rows. The value is worked out each time it is read, so it follows every edit.
    /// </summary>
    public partial class SummaryCell : Cell
    {
        public CalculationBase Calculation { get; set; }

        protected override bool DefaultReadOnly { get { return true; } }

        public override object Value
        {
            get { return Calculation == null ? base.Value : Calculation.Evaluate(this); }
            set { base.Value = value; }
        }
    }
}
