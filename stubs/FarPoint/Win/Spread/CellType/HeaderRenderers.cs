// Stand-in for an outside library (FarPoint.* grid) that can't be had: more settings of the text and currency cell types, and the header renderers.
using System.Drawing;

namespace FarPoint.Win.Spread.CellType
{
    public enum LeadingZero { UseRegional = 0 }

    public partial class TextCellType
    {
        public int MaxLength { get; set; }
    }

    public partial class CurrencyCellType
    {
        public bool FixedPoint { get; set; }
        public LeadingZero LeadingZero { get; set; }
    }

    /// <summary>Paints column header cells (settings kept).</summary>
    public partial class EnhancedColumnHeaderRenderer
    {
        public string Name { get; set; }
        public double TextRotationAngle { get; set; }
        public bool WordWrap { get; set; }
        public Color ActiveBackgroundColor { get; set; }
        public Color SelectedActiveBackgroundColor { get; set; }
        public Color SelectedBackgroundColor { get; set; }
    }

    /// <summary>Paints row header cells (settings kept).</summary>
    public partial class EnhancedRowHeaderRenderer
    {
        public string Name { get; set; }
        public double TextRotationAngle { get; set; }
        public bool WordWrap { get; set; }
    }
}
