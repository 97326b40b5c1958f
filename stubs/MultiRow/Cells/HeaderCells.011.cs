// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: more column header cell settings.
namespace GrapeCity.Win.MultiRow
{
    public partial class ColumnHeaderCell
    {
        /// <summary>Stored only.</summary>
        public HoverDirection HoverDirection { get; set; }
        /// <summary>Stored only.</summary>
        public MultiRowSelectionMode SelectionMode { get; set; }
    }

    public enum HoverDirection
    {
        None = 0,
    }

    public enum MultiRowSelectionMode
    {
        Default = 0,
        CellRange = 1,
    }
}
