// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: more cell style properties (part 012).
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class CellStyle
    {
        /// <summary>The text is drawn turned by this many degrees.</summary>
        public float TextAngle { get; set; }
        /// <summary>Space kept between the cell's edges and its text.</summary>
        public Padding Padding { get; set; }
        /// <summary>The text wraps when this or Multiline is True.</summary>
        public MultiRowTriState WordWrap { get; set; }
    }
}
