// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: header cell looks (part 002).
namespace GrapeCity.Win.MultiRow
{
    public enum Office2007Style
    {
        None = 0,
        Medium = 1,
    }

    public partial class ColumnHeaderCell
    {
        /// <summary>Stored only.</summary>
        public Office2007Style Office2007Style { get; set; }
    }

    public partial class CornerHeaderCell
    {
        /// <summary>Stored only.</summary>
        public Office2007Style Office2007Style { get; set; }
    }

    public partial class RowHeaderCell
    {
        /// <summary>Stored only.</summary>
        public Office2007Style Office2007Style { get; set; }
    }
}
