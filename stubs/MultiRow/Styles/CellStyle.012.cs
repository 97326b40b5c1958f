// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: more cell style properties (part 012).
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class CellStyle
    {
        /// <summary>Stored only.</summary>
        public float TextAngle { get; set; }
        /// <summary>Stored only.</summary>
        public Padding Padding { get; set; }
        /// <summary>Stored only; Multiline decides whether text wraps.</summary>
        public MultiRowTriState WordWrap { get; set; }
    }
}
