// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the label cell.
namespace GrapeCity.Win.MultiRow
{
    /// <summary>A cell that shows its value and is never edited.</summary>
    public partial class LabelCell : Cell
    {
        protected override bool DefaultReadOnly { get { return true; } }
    }
}
